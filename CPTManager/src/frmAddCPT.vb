' Loads procedure codes from an XML file into a check-mark grid with every row preselected, and
' fills the place-of-service and type-of-service lookups from the database. On the add click, each
' checked row is matched by code against stored procedure codes. New codes are inserted and saved
' one by one; an existing code is updated only when the row's OverWrite column reads "Yes", and is
' otherwise counted as already existing. When the transaction box is checked, a transaction code
' is also created for each row that has a description.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports FenneTor

Public Class frmAddCPT

#Region "GridCheckMarks variables"
    Private _checkselection As GridCheckMarksSelection
    ''' <summary>
    ''' One context serves every query and save, and each SaveChanges commits all pending changes,
    ''' so an insert saved inside the loop also commits any overwrites made on earlier rows.
    ''' </summary>
    Private otdata As New OTEntities(Common.GetOTEntityConnection)
    Friend ReadOnly Property CheckSelection() As GridCheckMarksSelection
        Get
            Return _checkselection
        End Get
    End Property

#End Region


#Region "Form Events"

    Private Sub frmAddCPT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Setup the Grid with the check markes options
        GridSetup()
        DropdownSetup()

    End Sub

    Private Sub btnAddCode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddCode.Click
        Dim intAdded As Integer
        Dim intExisting As Integer
        Dim intUpdated As Integer
        Dim strProcCode As String
        Dim strEffectiveDate As String
        Dim strExpirationDate As String
        Dim strDescription As String
        Dim intAddOn As Integer

        ' The lookups are required only when transaction codes are requested; without the
        ' transaction box the import always proceeds.
        If TestSelections() Then
            Try
                intAdded = 0
                intExisting = 0
                intUpdated = 0
                strProcCode = ""
                strEffectiveDate = ""
                strExpirationDate = ""
                strDescription = ""
                intAddOn = 0

                For i As Integer = 0 To _checkselection.SelectedCount - 1
                    Dim intRowHandle As Integer = _checkselection.GetSelectedRowHandle(i)
                    strProcCode = CStr(GridView1.GetListSourceRowCellValue(intRowHandle, "Code"))
                    strEffectiveDate = CStr(GridView1.GetListSourceRowCellValue(intRowHandle, "EffectiveDate"))
                    strExpirationDate = CStr(GridView1.GetListSourceRowCellValue(intRowHandle, "ExpirationDate"))
                    ' Only the exact text "Yes" sets the flag; empty, "yes" or any other value
                    ' gives 0.
                    If Convert.ToString(GridView1.GetListSourceRowCellValue(intRowHandle, "AddOn")) = "Yes" Then
                        intAddOn = 1
                    Else
                        intAddOn = 0
                    End If
                    strDescription = CStr(GridView1.GetListSourceRowCellValue(intRowHandle, "Description"))

                    'Check to see if the procedure code already exists
                    Dim pc = (From p In otdata.ProcedureCodes _
                              Where p.ProcCode = strProcCode).FirstOrDefault

                    If pc Is Nothing Then
                        AddProcCode(strProcCode, strDescription, strEffectiveDate, strExpirationDate, intAddOn)
                        intAdded += 1
                    Else
                        If Convert.ToString(GridView1.GetListSourceRowCellValue(intRowHandle, "OverWrite")) = "Yes" Then
                            ' An empty date leaves the stored date unchanged, while non-date text
                            ' makes CDate throw, which ends the loop and goes to the catch.
                            If strEffectiveDate.Length > 0 Then
                                pc.EffectiveDate = CDate(strEffectiveDate)
                            End If
                            If strExpirationDate.Length > 0 Then
                                pc.ExpirationDate = CDate(strExpirationDate)
                            End If
                            ' On overwrite the description is left as stored; only the dates, the
                            ' add-on flag and the audit fields change.
                            pc.AddOn = CShort(intAddOn)
                            pc.LastModifiedDate = DateTime.Now
                            pc.UserIdLastModified = CInt(Common.OTUser)
                            intUpdated += 1
                        Else
                            intExisting += 1
                        End If
                    End If

                    ' This runs for inserted, updated and existing rows alike, because
                    ' AddTransCode itself skips names that already exist.
                    If ckTrans.Checked And Len(Trim(strDescription)) > 0 Then
                        AddTransCode(strProcCode, strDescription)
                    End If
                Next

                ' Overwrites wait here in memory unless a later insert already committed them;
                ' inserts were saved as they were added.
                If intUpdated > 0 Then
                    'Save all changes
                    otdata.SaveChanges()
                End If
            Catch ex As Exception
                XtraMessageBox.Show(ex.ToString(), "Error In Procedure Code Update.")
            Finally
                ' Because this runs in Finally, the summary also appears after an error, counting
                ' only the rows handled before the failure.
                XtraMessageBox.Show(intAdded & " procedure codes have been added, " & intUpdated & " procedure codes have been updated and " & intExisting & " procedure codes already existed in your database.", "Procedure Code Update.")
            End Try
        Else
            XtraMessageBox.Show("To add the charge type you must select a 'Place of Service' and a 'Type of Service'.", "Error in Charge Type")
        End If
    End Sub

#End Region

#Region "Private Functions and Subs"


    Private Sub GridSetup()
        ' Setup the CheckMark Grid options
        _checkselection = New GridCheckMarksSelection
        ' The data is bound before the selection is attached, so the check-mark column is added to
        ' a view that already has its columns.
        grdResults.DataSource = GetDataFromXML()
        'Associate the Grid component with the selection object.
        _checkselection.View = GridView1
        ' Create and initialize a column to display check marks.
        _checkselection.CheckMarkColumn.VisibleIndex = 0
        ' All rows start checked, so clicking add with no changes imports the whole file.
        _checkselection.SelectAll()
        GridView1.BestFitColumns()
        GridView1.OptionsView.ShowGroupPanel = False

    End Sub

    Private Sub DropdownSetup()
        'Setup Place of Service Combo
        Dim posList = (From p In otdata.PlaceOfServiceCodes _
                Select p.PosyId, p.PosyName).ToList()
        ' ToList runs the query now, so the binding source holds plain rows instead of a live
        ' query.
        bsPOS.DataSource = posList

        'Setup Type of Service Combo
        Dim tosList = (From t In otdata.TypeOfServiceCodes _
                        Select t.TosyId, t.TosyName).ToList()
        bsTOS.DataSource = tosList
    End Sub

    Private Function TestSelections() As Boolean
        Dim blnReturn As Boolean = False
        If ckTrans.Checked Then
            ' Both lookups must hold a value; either one being Nothing fails the test.
            If luePlaceofService.EditValue IsNot Nothing And lueTypeofService.EditValue IsNot Nothing Then
                blnReturn = True
            End If
        Else
            blnReturn = True
        End If

        Return blnReturn
    End Function


    Private Sub AddProcCode(ByVal strProcedureCode As String, ByVal strDescription As String, ByVal strEffectiveDate As String, ByVal strExpirationDate As String, ByVal intAddOn As Integer)
        'Add the new procedure code.
        Dim pproc As New ProcedureCode
        pproc.ProcCode = strProcedureCode
        pproc.ProcDescription = strDescription
        If strEffectiveDate.Length > 0 Then
            ' The date text is assigned directly and converted implicitly, so text that is not a
            ' date throws here before anything is saved.
            pproc.EffectiveDate = strEffectiveDate
        End If
        If strExpirationDate.Length > 0 Then
            pproc.ExpirationDate = strExpirationDate
        End If
        pproc.AddOn = intAddOn
        pproc.UserIdCreated = Common.OTUser
        pproc.DateCreated = DateTime.Now
        pproc.UserIdLastModified = Common.OTUser
        pproc.LastModifiedDate = DateTime.Now
        'Add the code with the linq domain context
        otdata.AddToProcedureCodes(pproc)
        'Save all changes
        Try
            otdata.SaveChanges()
        Catch
            ' Detaching the failed entity keeps it from being retried by the next SaveChanges; the
            ' rethrow then reaches the button's catch.
            otdata.Detach(pproc)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Returns the procedure id as text, or "0" when the transaction name already exists or no
    ''' matching procedure is found.
    ''' </summary>
    Private Function AddTransCode(ByVal strTranName As String, ByVal strTranDescription As String) As String
        Dim intProcId As Integer = 0
        'Check to see if the transaction Code already exists
        Dim td = (From t In otdata.TransactionCodes _
                     Where t.TranName = strTranName).FirstOrDefault

        If td Is Nothing Then
            'Figure out the procedure Id to use because we will be using the code as a procedure code on the Add procedure code button.
            Dim proc = (From id In otdata.ProcedureCodes _
                        Where id.ProcCode = strTranName).FirstOrDefault
            If proc IsNot Nothing Then
                intProcId = proc.ProcId
            End If

            ' Without a matching procedure code no transaction is created, and nothing is reported
            ' back to the caller.
            If intProcId > 0 Then
                Dim pt As New FenneTor.TransactionCode
                pt.TranName = strTranName
                ' Descriptions are cut to 50 characters; a 72-character description keeps only its
                ' first 50.
                If strTranDescription.Length > 50 Then
                    pt.TranDescription = strTranDescription.Substring(0, 50)
                Else
                    pt.TranDescription = strTranDescription
                End If
                pt.TranType = "C"
                pt.TranPrintChargesInd = 1
                pt.TranDaysOrUnits = 1
                pt.ProcIdRegular = intProcId
                ' Both lookup values were checked as non-Nothing by TestSelections before the loop
                ' began.
                pt.PosyId = luePlaceofService.EditValue
                pt.TosyId = lueTypeofService.EditValue
                pt.UserIdCreated = Common.OTUser
                pt.DateCreated = DateTime.Now
                pt.UserIdLastModified = Common.OTUser
                pt.LastModifiedDate = DateTime.Now


                otdata.AddToTransactionCodes(pt)
                'Save all changes
                Try
                    otdata.SaveChanges()
                Catch
                    otdata.Detach(pt)
                    Throw
                End Try
            End If
        End If

        Return intProcId
    End Function

    Private Function GetDataFromXML() As DataTable
        ' Fetch the codes from the XML file and bind them to the grid
        Dim dsCodeList As New DataSet
        ' The path is built from the process's current directory, so it depends on where the
        ' program was launched; a missing file throws, and only the first table is used.
        dsCodeList.ReadXml(Environment.CurrentDirectory & "\CPTCodes.xml")
        Return dsCodeList.Tables(0)
    End Function


#End Region

End Class
