Imports System.Collections.ObjectModel
Imports System.IO
Imports System.Reflection
Imports CPTManager
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

''' <summary>
''' Tests in the "CptDatabase" collection share one CptDatabase fixture, which xUnit passes to the
''' constructor. xUnit does not run them in parallel with each other, so two of these tests never
''' touch the shared database or the static settings in Common at the same time.
''' </summary>
<Collection("CptDatabase")>
Public Class CPTManagerTests
    Private ReadOnly fx As CptDatabase

    Public Sub New(ByVal fixture As CptDatabase)
        fx = fixture
    End Sub

    ''' <summary>
    ''' Runs the application's startup handler without starting the program. My.MyApplication is not
    ''' public, so it is found by name in frmMain's assembly and built with its non-public
    ''' constructor, and MyApplication_Startup is invoked with that instance as sender. The messages
    ''' shown go back through the ByRef list, and the event args are returned so a test can read
    ''' Cancel.
    ''' </summary>
    Private Shared Function StartWith(ByRef messages As List(Of String), ParamArray args() As String) As StartupEventArgs
        Dim t As Type = GetType(frmMain).Assembly.GetType("CPTManager.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(t, True)
        Dim e As New StartupEventArgs(New ReadOnlyCollection(Of String)(args))
        messages = CloseMessages(Sub() t.GetMethod("MyApplication_Startup", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, New Object() {app, e}))
        Return e
    End Function

    ''' <summary>
    ''' Writes the code list the Add CPT Codes screen reads from the current folder.
    ''' </summary>
    Private Sub WriteCodes(ParamArray rows()() As String)
        ' Each row gives six strings in this order: code, description, effective date, expiration
        ' date, add-on and overwrite. The tests below pass dates month first and flags as "Yes" or
        ' "No".
        Dim doc As New XElement("CPTCodes",
            From r In rows Select New XElement("CPTCode",
                New XElement("Code", r(0)), New XElement("Description", r(1)), New XElement("EffectiveDate", r(2)),
                New XElement("ExpirationDate", r(3)), New XElement("AddOn", r(4)), New XElement("OverWrite", r(5))))
        ' Saving replaces the file left by any earlier test, so the screen lists only the rows
        ' given here.
        doc.Save(Path.Combine(fx.CodeFolder, "CPTCodes.xml"))
    End Sub

    ''' <summary>
    ''' Opens Add CPT Codes, leaves the given codes unticked, and clicks Add Selected Codes.
    ''' </summary>
    Private Function AddCodes(ByVal setup As Action(Of frmAddCPT), ParamArray unticked() As String) As List(Of String)
        Dim frm As New frmAddCPT
        ' Showing the form and pumping pending window messages lets it fill its grid before the
        ' rows are read below.
        frm.Show()
        Application.DoEvents()
        ' view is typed Object, so DataRowCount, GetRowCellValue and SelectRow are bound at run
        ' time, and a renamed grid member fails only when a test runs.
        Dim view As Object = Ctl(frm, "GridView1")
        ' Rows are matched by their Code cell rather than by position, because the grid's order
        ' need not match the file's. Every code not named stays as the form left it, which the
        ' tests expect to be ticked.
        For h As Integer = 0 To view.DataRowCount - 1
            If unticked.Contains(CStr(view.GetRowCellValue(h, "Code"))) Then Ctl(frm, "CheckSelection").SelectRow(h, False)
        Next
        ' setup runs after the unticking and before the click, so a test can set the charge-type
        ' options the add step reads.
        setup(frm)
        ' The click handler is called directly with the form as sender, and the messages it shows
        ' are collected before the form is closed.
        Dim messages As List(Of String) = CloseMessages(Sub() CallPrivate(frm, "btnAddCode_Click", frm, EventArgs.Empty))
        frm.Close()
        Return messages
    End Function

    <Fact>
    Public Sub Startup_WithSwitches_SetsTheConnectionAndUser()
        Dim messages As List(Of String) = Nothing
        ' Each switch takes the next argument as its value: -s gives the server, -d the database
        ' and -otu the user, as the asserts below check.
        Dim e As StartupEventArgs = StartWith(messages, "-s", "localhost,1433", "-d", "Other", "-otu", "7")
        Try
            Assert.Empty(messages)
            Assert.False(e.Cancel)
            Assert.Equal("localhost,1433", Common.SqlServerName)
            Assert.Equal("Other", Common.SqlDatabaseName)
            Assert.Equal("7", Common.OTUser)
        Finally
            Common.SqlServerName = fx.Db.Server
            Common.SqlDatabaseName = fx.Db.Database
            Common.OTUser = "1"
        End Try
    End Sub

    <Fact>
    Public Sub Startup_WithoutArguments_SaysItCannotRunStandaloneAndCancels()
        Dim messages As List(Of String) = Nothing
        ' With no arguments at all, startup shows exactly this one message and cancels.
        Dim e As StartupEventArgs = StartWith(messages)
        Assert.Equal({"Application Startup Information: CPT Manager cannot be launched as a standalone application."}, messages)
        Assert.True(e.Cancel)
    End Sub

    <Fact>
    Public Sub Startup_SwitchWithoutValue_ShowsTheErrorAndCancels()
        Dim messages As List(Of String) = Nothing
        ' A switch given as the last argument has no value to take; only the number of messages is
        ' checked, not their text.
        Dim e As StartupEventArgs = StartWith(messages, "-otu")
        Assert.Single(messages)
        Assert.True(e.Cancel)
    End Sub

    ''' <summary>
    ''' The main window's three buttons each open their tool as one tab.
    ''' </summary>
    <Fact>
    Public Sub MainWindow_ButtonsOpenEachToolOnce()
        ' The Add CPT Codes tool reads the code file when it opens, so one row is written first.
        WriteCodes({"97110", "Strength exercises", "01/01/2013", "", "No", "No"})
        Dim main As New frmMain
        main.Show()
        Application.DoEvents()
        Dim buttons As New Dictionary(Of String, Type) From {{"btnAddCPT_ItemClick", GetType(frmAddCPT)}, {"btnStandCharge_ItemClick", GetType(frmStdCharges)}, {"btnAppointments_ItemClick", GetType(frmAppts)}}
        ' Each handler is called twice with Nothing as event args; the second call must select the
        ' tab the first one made rather than add another.
        For Each b In buttons
            CallPrivate(main, b.Key, main, Nothing)
            CallPrivate(main, b.Key, main, Nothing)
            Assert.Equal(b.Value, Ctl(main, "tabManager").SelectedPage.MdiChild.GetType())
        Next
        ' Three buttons and six clicks: three pages means no click opened a duplicate tab.
        Assert.Equal(3, Ctl(main, "tabManager").Pages.Count)
        main.Close()
    End Sub

    ''' <summary>
    ''' The ticked codes become procedure codes, each with a charge type of the chosen place and
    ''' type of service; the unticked one is left out.
    ''' </summary>
    <Fact>
    Public Sub AddCodes_SavesTheTickedCodesWithChargeTypes()
        ' These place and type of service rows give the ids that the new charge types must point
        ' to.
        Dim posyId As Integer = fx.Exec("INSERT INTO PlaceOfServiceCodes (PosyCode, PosyName) VALUES ('11', 'Office')")
        Dim tosyId As Integer = fx.Exec("INSERT INTO TypeOfServiceCodes (TosyCode, TosyName) VALUES ('1', 'Medical Care')")
        ' Out of code order, so the grid's sort and the file's order differ.
        WriteCodes({"A1003", "Unticked code", "01/01/2013", "", "No", "No"},
                   {"A1001", "Therapeutic activities with a description longer than fifty characters", "01/01/2013", "", "No", "No"},
                   {"A1002", "Work conditioning, each additional hour", "01/01/2018", "12/31/2030", "Yes", "No"})

        ' A1003 is left unticked; ticking ckTrans asks for charge types, which need both lookups
        ' set.
        Dim messages As List(Of String) = AddCodes(Sub(f)
                                                       Ctl(f, "ckTrans").Checked = True
                                                       Ctl(f, "luePlaceofService").EditValue = posyId
                                                       Ctl(f, "lueTypeofService").EditValue = tosyId
                                                   End Sub, "A1003")

        ' Two are added because A1001 and A1002 are ticked and new and A1003 is skipped; none
        ' existed before, since no other test in this class uses these codes.
        Assert.Equal({"Procedure Code Update.: 2 procedure codes have been added, 0 procedure codes have been updated and 0 procedure codes already existed in your database."}, messages)
        ' The file's month-first "12/31/2030" and AddOn "Yes" are stored as that date and as 1.
        Assert.Equal(#12/31/2030#, CDate(fx.Scalar("SELECT ExpirationDate FROM ProcedureCodes WHERE ProcCode = 'A1002'")))
        Assert.Equal(1, CInt(fx.Scalar("SELECT AddOn FROM ProcedureCodes WHERE ProcCode = 'A1002'")))
        Assert.Equal(0, CInt(fx.Scalar("SELECT COUNT(*) FROM ProcedureCodes WHERE ProcCode = 'A1003'")))
        Dim procId As Integer = CInt(fx.Scalar("SELECT ProcId FROM ProcedureCodes WHERE ProcCode = 'A1001'"))
        ' The charge type is a 'C' row named after the code and linked to the new procedure id and
        ' both chosen lookups. Its description is cut to the first 50 characters, so the longer
        ' text stops at "longer t".
        Assert.Equal("Therapeutic activities with a description longer t", fx.Scalar("SELECT TranDescription FROM TransactionCodes WHERE TranName = 'A1001' AND TranType = 'C' AND ProcIdRegular = @p0 AND PosyId = @p1 AND TosyId = @p2", procId, posyId, tosyId))
        ' Each added code gets exactly one charge type, and the unticked code gets none.
        Assert.Equal(1, CInt(fx.Scalar("SELECT COUNT(*) FROM TransactionCodes WHERE TranName = 'A1002'")))
        Assert.Equal(0, CInt(fx.Scalar("SELECT COUNT(*) FROM TransactionCodes WHERE TranName = 'A1003'")))
    End Sub

    <Fact>
    Public Sub AddCodes_ChargeTypeWithoutPlaceAndType_ShowsTheErrorAndAddsNothing()
        WriteCodes({"B1001", "Group therapy", "01/01/2013", "", "No", "No"})

        ' ckTrans is ticked but neither lookup is set.
        Dim messages As List(Of String) = AddCodes(Sub(f) Ctl(f, "ckTrans").Checked = True)

        ' The check runs before any code is saved, so B1001 is not added either.
        Assert.Equal({"Error in Charge Type: To add the charge type you must select a 'Place of Service' and a 'Type of Service'."}, messages)
        Assert.Equal(0, CInt(fx.Scalar("SELECT COUNT(*) FROM ProcedureCodes WHERE ProcCode = 'B1001'")))
    End Sub

    ''' <summary>
    ''' An existing code changes only where the list says OverWrite Yes, and then only its dates and
    ''' add-on flag.
    ''' </summary>
    <Fact>
    Public Sub AddCodes_ExistingCodes_AreOverwrittenOnlyWhereTheListSaysYes()
        ' Both codes exist before the run, dated 1/1/2010 with AddOn 0.
        fx.Exec("INSERT INTO ProcedureCodes (ProcCode, ProcDescription, EffectiveDate, AddOn) VALUES ('C1001', 'Kept text', @p0, 0)", #1/1/2010#)
        fx.Exec("INSERT INTO ProcedureCodes (ProcCode, ProcDescription, EffectiveDate, AddOn) VALUES ('C1002', 'Kept too', @p0, 0)", #1/1/2010#)
        ' Both rows carry the same new text and effective date; the deciding field is the last
        ' one, OverWrite, which is Yes for C1001 and No for C1002.
        WriteCodes({"C1001", "New text", "01/01/2020", "12/31/2025", "Yes", "Yes"},
                   {"C1002", "New text", "01/01/2020", "", "Yes", "No"})

        Dim messages As List(Of String) = AddCodes(Sub(f)
                                                   End Sub)

        ' C1001 counts as updated and C1002 as already existing, so each existing code appears in
        ' only one of the two totals.
        Assert.Equal({"Procedure Code Update.: 0 procedure codes have been added, 1 procedure codes have been updated and 1 procedure codes already existed in your database."}, messages)
        Assert.Equal(#1/1/2020#, CDate(fx.Scalar("SELECT EffectiveDate FROM ProcedureCodes WHERE ProcCode = 'C1001'")))
        Assert.Equal(#12/31/2025#, CDate(fx.Scalar("SELECT ExpirationDate FROM ProcedureCodes WHERE ProcCode = 'C1001'")))
        Assert.Equal(1, CInt(fx.Scalar("SELECT AddOn FROM ProcedureCodes WHERE ProcCode = 'C1001'")))
        ' The description stays "Kept text" even though the file says "New text".
        Assert.Equal("Kept text", fx.Scalar("SELECT ProcDescription FROM ProcedureCodes WHERE ProcCode = 'C1001'"))
        ' C1002, marked No, keeps its 2010 date and AddOn 0 despite the file's 2020 date and
        ' add-on Yes.
        Assert.Equal(#1/1/2010#, CDate(fx.Scalar("SELECT EffectiveDate FROM ProcedureCodes WHERE ProcCode = 'C1002'")))
        Assert.Equal(0, CInt(fx.Scalar("SELECT AddOn FROM ProcedureCodes WHERE ProcCode = 'C1002'")))
    End Sub

    ''' <summary>
    ''' Every client whose standard charge is the current charge type gets the new one.
    ''' </summary>
    <Fact>
    Public Sub UpdateStandardCharges_MovesTheClientsToTheNewChargeType()
        ' Clients on S-OLD should move to S-NEW, while a client on S-OTHER shows that other charge
        ' types are left alone.
        Dim oldId As Integer = fx.Exec("INSERT INTO TransactionCodes (TranName, TranType) VALUES ('S-OLD', 'C')")
        Dim newId As Integer = fx.Exec("INSERT INTO TransactionCodes (TranName, TranType) VALUES ('S-NEW', 'C')")
        Dim otherId As Integer = fx.Exec("INSERT INTO TransactionCodes (TranName, TranType) VALUES ('S-OTHER', 'C')")
        Dim moved As Integer = fx.Exec("INSERT INTO Clients (ClntFirstName, ClntLastName, TranIdQuickCharge) VALUES ('Ann', 'Lee', @p0)", oldId)
        Dim kept As Integer = fx.Exec("INSERT INTO Clients (ClntFirstName, ClntLastName, TranIdQuickCharge) VALUES ('Bo', 'Ray', @p0)", otherId)
        Dim frm As New frmStdCharges
        frm.Show()
        Application.DoEvents()
        ' lueCurrent picks the charge type to replace and lueAvailable picks its replacement.
        Ctl(frm, "lueCurrent").EditValue = oldId
        Ctl(frm, "lueAvailable").EditValue = newId

        Dim messages As List(Of String) = CloseMessages(Sub() CallPrivate(frm, "btnUpdateCodes_Click", frm, EventArgs.Empty))
        frm.Close()

        ' Unlike the appointment tool's message, this one gives no count.
        Assert.Equal({"Update Standard Charges: The standard charges have been updated."}, messages)
        Assert.Equal(newId, CInt(fx.Scalar("SELECT TranIdQuickCharge FROM Clients WHERE ClntId = @p0", moved)))
        Assert.Equal(otherId, CInt(fx.Scalar("SELECT TranIdQuickCharge FROM Clients WHERE ClntId = @p0", kept)))
    End Sub

    ''' <summary>
    ''' Only scheduled appointments of the current charge type within the dates change.
    ''' </summary>
    <Fact>
    Public Sub UpdateAppointmentChargeTypes_ChangesOnlyScheduledAppointmentsInTheDates()
        Dim oldId As Integer = fx.Exec("INSERT INTO TransactionCodes (TranName, TranType) VALUES ('A-OLD', 'C')")
        Dim newId As Integer = fx.Exec("INSERT INTO TransactionCodes (TranName, TranType) VALUES ('A-NEW', 'C')")
        Dim clntId As Integer = fx.Exec("INSERT INTO Clients (ClntFirstName, ClntLastName) VALUES ('Cy', 'Fox')")
        ' All three appointments share the client and the old charge type and differ only in
        ' status ("s" or "c") and date, so each one tests a single condition.
        Dim insert As String = "INSERT INTO ClientTransactions (ClntId, TranId, CtrnStatus, CtrnDate) VALUES (@p0, @p1, @p2, @p3)"
        Dim scheduled As Integer = fx.Exec(insert, clntId, oldId, "s", #3/10/2025#)
        Dim completed As Integer = fx.Exec(insert, clntId, oldId, "c", #3/10/2025#)
        Dim later As Integer = fx.Exec(insert, clntId, oldId, "s", #4/10/2025#)
        Dim frm As New frmAppts
        frm.Show()
        Application.DoEvents()
        Ctl(frm, "lueCurrent").EditValue = oldId
        Ctl(frm, "lueAvailable").EditValue = newId
        ' The range 3/1/2025 to 3/31/2025 holds the two 3/10 appointments but not the 4/10 one.
        Ctl(frm, "txtStartDate").EditValue = #3/1/2025#
        Ctl(frm, "txtEndDate").EditValue = #3/31/2025#

        Dim messages As List(Of String) = CloseMessages(Sub() CallPrivate(frm, "btnUpdateCodes_Click", frm, EventArgs.Empty))
        frm.Close()

        ' Only the scheduled 3/10 appointment meets both the status and the date conditions, hence
        ' the count of 1.
        Assert.Equal({"Update Appointment Charge Types: 1 appointments have been updated."}, messages)
        Assert.Equal(newId, CInt(fx.Scalar("SELECT TranId FROM ClientTransactions WHERE CtrnId = @p0", scheduled)))
        Assert.Equal(oldId, CInt(fx.Scalar("SELECT TranId FROM ClientTransactions WHERE CtrnId = @p0", completed)))
        Assert.Equal(oldId, CInt(fx.Scalar("SELECT TranId FROM ClientTransactions WHERE CtrnId = @p0", later)))
    End Sub
End Class
