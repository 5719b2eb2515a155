Imports System.IO
Imports ClaimsManager
Imports DevExpress.XtraTreeList.Nodes
Imports Xunit

''' <summary>
''' The acknowledgement wizard's loading of a 999 and of the 837 it answers (made by the claim
''' production chain).
''' </summary>
<Collection("ClaimDatabase")>
Public Class AckWizardTests
    ''' <summary>
    ''' The shared collection fixture; rows and files one test creates are still there for the next,
    ''' so each test works only with the ids and paths it gets back.
    ''' </summary>
    Private ReadOnly fx As ClaimDatabase

    Public Sub New(ByVal fixture As ClaimDatabase)
        fx = fixture
    End Sub

    ''' <summary>
    ''' Produces an 837 for a new charge; returns its path, and its segments from ST to SE.
    ''' </summary>
    Private Function Produce837(ByRef transaction As List(Of String)) As String
        ' Every call inserts a fresh claim, so each 837 is built from its own charge distribution.
        Dim rows As ClaimRows = fx.AddClaim("1234567893")
        ' The processor gets only this charge's distribution, so no earlier test's charges are
        ' filed with it.
        Dim processor As New ClaimsProcessor With {.DistributionList = ClaimRows.Distributions(rows.CCDiId)}
        Dim eclaim As EClaim = CType(processor.ProcessBy(New ElectronicFiling), EClaim)
        ' A GUID file name keeps repeated calls from writing over each other's 837s.
        eclaim.FilePath = Path.Combine(fx.ClaimFolder, Guid.NewGuid().ToString("N") & ".837")
        eclaim.Print()
        ' Segments end in "~" and may be followed by a line break; trimming CR and LF leaves bare
        ' segment text.
        Dim segs As List(Of String) = (From s In File.ReadAllText(eclaim.FilePath).Split("~"c) Select s.Trim(ControlChars.Cr, ControlChars.Lf)).ToList
        ' Keeps the segments from the first ST up to, but not including, GE, so SE is included.
        ' Index k then holds the segment at position k+1 counted from ST.
        transaction = segs.Skip(segs.FindIndex(Function(s) s.StartsWith("ST*"))).TakeWhile(Function(s) Not s.StartsWith("GE*")).ToList
        Return eclaim.FilePath
    End Function

    ''' <summary>
    ''' A 999 rejecting element 9 of the segment at this position of the 837's transaction set.
    ''' </summary>
    Private Function Write999(ByVal groupNo As String, ByVal setNo As String, ByVal position As Integer) As String
        ' AK1 and AK2 repeat the group and set control numbers passed in. IK3 names NM1 at the
        ' given position in loop 2010BA, and IK4's elements 9 and 7 are what the first test
        ' expects as "Element 9 : Error Code 7".
        Dim lines() As String = {
            "ISA*00*          *00*          *ZZ*RECEIVER01     *ZZ*SENDER01       *240305*1200*^*00501*000000001*0*T*:",
            "GS*FA*RECEIVER01*SENDER01*20240305*1200*1*X*005010X231A1",
            "ST*999*0001*005010X231A1",
            "AK1*HC*" & groupNo & "*005010X222A1",
            "AK2*837*" & setNo & "*005010X222A1",
            "IK3*NM1*" & position & "*2010BA*8",
            "IK4*9*67*7*MEM12345",
            "IK5*R*5",
            "AK9*R*1*1*0",
            "SE*8*0001",
            "GE*1*1",
            "IEA*1*000000001"}
        Dim path As String = IO.Path.Combine(fx.ClaimFolder, Guid.NewGuid().ToString("N") & ".999")
        ' Each segment, the last one included, ends in "~" followed by a carriage return.
        File.WriteAllText(path, String.Join("~" & vbCr, lines) & "~" & vbCr)
        Return path
    End Function

    <Fact>
    Public Sub Compare_ShowsTheErrorsAndMarksTheClaimLineTheyPointAt()
        Dim ts As List(Of String) = Nothing
        Dim claimFile As String = Produce837(ts)
        ' FindIndex is zero-based, but ST is position 1 in the 999, hence the +1; an NM1*IL at
        ' index 9 gives position 10.
        Dim position As Integer = ts.FindIndex(Function(s) s.StartsWith("NM1*IL*")) + 1
        ' After splitting on "~", index 1 is the GS segment; Trim drops its leading line break,
        ' and element 6 is the group control number that AK1 must repeat.
        Dim gs06 As String = File.ReadAllText(claimFile).Split("~"c)(1).Trim.Split("*"c)(6)
        Dim wiz As New frmAckWizard
        ' The form is shown and messages are pumped so its controls exist before the private
        ' loaders fill them.
        wiz.Show()
        Application.DoEvents()
        ' ts(0) is the ST segment, and its element 2 is the set control number that AK2 must
        ' repeat.
        CallPrivate(wiz, "LoadAckFile", Write999(gs06, ts(0).Split("*"c)(2), position))
        CallPrivate(wiz, "LoadClaimFile", claimFile)

        Dim errors As IList = CType(GetPrivate(wiz, "errorlist"), IList)
        Assert.Equal(1, errors.Count)
        Assert.Equal("", wiz.lblWarning.Text)
        ' Single also checks that exactly one claim line carries an error.
        Dim marked As TreeListNode = (From n As TreeListNode In wiz.tlstClmContent.Nodes Where n.GetValue(wiz.colClmErr) IsNot Nothing).Single
        Assert.Equal(position.ToString, marked.GetValue(wiz.colClmLineNo).ToString)
        Assert.StartsWith("NM1*IL*", CStr(marked.GetValue(wiz.colClmSegData)))
        Assert.Contains("Element 9 : Error Code 7", CStr(marked.GetValue(wiz.colClmMsg)))

        ' Double-clicking the acknowledgement's error on the compare page focuses the claim line it names.
        wiz.wizAckRead.SelectedPage = wiz.wpCompare
        Application.DoEvents()
        ' The first acknowledgement node with a pointer value, the one that links to a claim line.
        wiz.tlstAckContent.FocusedNode = (From n As TreeListNode In wiz.tlstAckContent.Nodes Where n.GetValue(wiz.colAckPtr) IsNot Nothing).First
        Assert.NotNull(wiz.tlstAckContent.FocusedNode)
        ' The handler opens a modal details box; CloseMessages shuts it from a timer so the call
        ' returns, and the caption list shows that exactly one box opened.
        Dim captions As List(Of String) = CloseMessages(Sub() CallPrivate(wiz, "tlstAckContent_DoubleClick", wiz, EventArgs.Empty))
        Assert.Equal({"Segment Error Details"}, captions)
        Assert.Same(marked, wiz.tlstClmContent.FocusedNode)
    End Sub

    <Fact>
    Public Sub Compare_OtherGroupNumber_WarnsThatTheFilesDoNotMatch()
        Dim ts As List(Of String) = Nothing
        Dim claimFile As String = Produce837(ts)
        Dim wiz As New frmAckWizard
        ' Only the group number is replaced; the set number still comes from the 837's ST, so the
        ' mismatch lies in the group alone.
        CallPrivate(wiz, "LoadAckFile", Write999("999999", ts(0).Split("*"c)(2), 3))
        CallPrivate(wiz, "LoadClaimFile", claimFile)
        Assert.Equal("WARNING ! The acknowledgement and claim file do not match.", wiz.lblWarning.Text)
        Assert.DoesNotContain(wiz.tlstClmContent.Nodes.Cast(Of TreeListNode), Function(n) n.GetValue(wiz.colClmErr) IsNot Nothing)
    End Sub
End Class
