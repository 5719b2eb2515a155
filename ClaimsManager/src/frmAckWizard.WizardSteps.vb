' Drives a multi-page wizard that loads an ack file and a claim file and links errors reported in
' one to segments in the other. When the user leaves the claim-file page, the wizard either loads
' the chosen claim file or loads claim history and shows the missing-file and reproduction pages.
' From the missing-file page, a background worker regenerates the claim file for the first row's
' key, then loads it and advances the wizard itself. Double-clicking a tree node that carries an
' ErrorPointer shows that error's element, code and bad data. The claim grid is master-detail,
' with each claim's service lines as its only child level.
Imports System.Linq
Imports DevExpress.XtraTreeList.Nodes
Imports TorteDex

Partial Public Class frmAckWizard
    Inherits DevExpress.XtraEditors.XtraForm

    Private Class ClientSubscriberInfo
        Public ID As Integer
        Public ClientFirstName As String
        Public clientLastName As String
        Public SubscribFirstName As String
        Public SubscribLastName As String
        Public DestPayerName As String
        Public Subscriber As SubscriberInfo
        Public Dependent As DependentInfo
    End Class
    ''' <summary>
    ''' Holds one reported error's location and data. It is stored as a node value in both trees,
    ''' and SegmentPosition is matched as text against the claim tree's line number column.
    ''' </summary>
    Private Class ErrorPointer
        Public SegmentPosition As String
        Public LoopID As String
        Public SegErrorCode As String
        Public ElementPosition As String
        Public CompPosition As String
        Public RepeatPosition As String
        Public RefNum As String
        Public DataErrorCode As String
        Public BadData As String
    End Class
#Region "Claim Grid"
    Private Sub grdvwClaims_MasterRowEmpty(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwClaims.MasterRowEmpty
        ' A claim with zero service lines gets no expand button, so the child-list handler below
        ' only runs for claims that have lines.
        e.IsEmpty = CType(sender.GetRow(e.RowHandle), ClaimDetail).ServiceInfoes.Count = 0

    End Sub
    Private Sub grdvwClaims_MasterRowGetChildList(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwClaims.MasterRowGetChildList
        Dim cd = CType(sender.GetRow(e.RowHandle), ClaimDetail)
        ' ToList hands the grid a list it can bind as the detail rows.
        e.ChildList = cd.ServiceInfoes.ToList()
    End Sub


    Private Sub grdvwClaims_MasterRowGetLevelDefaultView(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwClaims.MasterRowGetLevelDefaultView
        ' This handler, the relation count of 1 and the relation name together define the grid's
        ' single detail level.
        e.DefaultView = grdvwServiceLines
    End Sub


    Private Sub grdvwClaims_MasterRowGetRelationCount(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwClaims.MasterRowGetRelationCount
        e.RelationCount = 1
    End Sub
    Private Sub grdvwClaims_MasterRowGetRelationName(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwClaims.MasterRowGetRelationName
        e.RelationName = "ServiceLines"
    End Sub
#End Region

    Private Sub wizAckRead_NextClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles wizAckRead.NextClick
        ' Branches on the page being left, so each file is loaded before its content page is
        ' shown.
        Select Case CType(e.Page, DevExpress.XtraWizard.WizardPage).Name
            Case "wpAckFile"

                ' A blank or missing path loads nothing, and the wizard still moves on.
                If Not String.IsNullOrEmpty(ackfilepath) AndAlso IO.File.Exists(ackfilepath) Then
                    LoadAckFile(ackfilepath)
                End If
            Case "wpClaimFile"
                ' Index 0 means the user has a claim file. Hiding both extra pages makes the
                ' wizard skip straight past them.
                If rdgrpClaimFileExist.SelectedIndex = 0 And Not String.IsNullOrEmpty(clmfilepath) AndAlso IO.File.Exists(clmfilepath) Then
                    wpMissingClaimFile.Visible = False
                    wpReprodProgress.Visible = False

                    LoadClaimFile(clmfilepath)
                Else
                    LoadClaimHistory()
                    wpReprodProgress.Visible = True
                    wpMissingClaimFile.Visible = True

                End If

            Case "wpMissingClaimFile"

                ' Only the first row of the history grid is reproduced. Its Interkey becomes the
                ' worker's argument.
                Dim clm As Interchange = CType(grdvwElecMain.GetRow(0), Interchange)
                If clm IsNot Nothing Then
                    wpReprodProgress.Visible = True
                    ' The IsBusy guard avoids starting a second run, which BackgroundWorker
                    ' rejects while one is active.
                    If Not ReproduceClaimWorker.IsBusy Then ReproduceClaimWorker.RunWorkerAsync(clm.Interkey)
                Else
                    wpReprodProgress.Visible = False
                End If


                ' Next stays disabled on the progress page. Only a successful completion moves the
                ' wizard forward, through SetNextPage.
                wpReprodProgress.AllowNext = False


        End Select
    End Sub


    ''' <summary>
    ''' Runs on the worker thread and touches no controls. It writes the regenerated claim to a path
    ''' from Common and returns that path as the result.
    ''' </summary>
    Private Sub ReproduceClaimWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles ReproduceClaimWorker.DoWork
        Dim eclm As New EClaim
        eclm.ClaimRootID = e.Argument
        eclm.FilePath = Common.GetEClaimFilePath
        eclm.Print()
        e.Result = eclm.FilePath
    End Sub

    Private Sub ReproduceClaimWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles ReproduceClaimWorker.RunWorkerCompleted
        ' On failure, the message is shown and the wizard stays on the progress page with Next
        ' still disabled.
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Claim Reproduction")
            Exit Sub
        End If
        clmfilepath = e.Result
        LoadClaimFile(clmfilepath)
        wizAckRead.SetNextPage()
    End Sub

    Private Sub tlstAckContent_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlstAckContent.DoubleClick
        Dim nd As TreeListNode = tlstAckContent.FocusedNode
        If nd Is Nothing Then Exit Sub
        Dim er As ErrorPointer = nd.GetValue(colAckPtr)
        If er IsNot Nothing Then

            ' Scans only top-level claim nodes and stops at the first one whose line number equals
            ' SegmentPosition. If none matches, no message appears.
            For icnt = 0 To tlstClmContent.Nodes.Count - 1
                Dim node As TreeListNode = tlstClmContent.Nodes(icnt)
                If node.GetValue(colClmLineNo).ToString = er.SegmentPosition Then
                    tlstClmContent.FocusedNode = node
                    Dim msg As String = String.Concat("Element = ", er.ElementPosition, vbCrLf, "Error Code = ", er.DataErrorCode, "-", GetDataErrDescription(er.DataErrorCode), vbCrLf, "Errored Data = '", er.BadData, "'")
                    MessageBox.Show(msg, "Segment Error Details")

                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub tlstClmContent_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlstClmContent.DoubleClick
        Dim nd As TreeListNode = tlstClmContent.FocusedNode
        If nd IsNot Nothing Then
            Dim er As ErrorPointer = nd.GetValue(colClmErr)
            If er IsNot Nothing Then
                Dim msg As String = String.Concat("Element = ", er.ElementPosition, vbCrLf, "Error Code = ", er.DataErrorCode, "-", GetDataErrDescription(er.DataErrorCode), vbCrLf, "Errored Data = '", er.BadData, "'")
                MessageBox.Show(msg, "Segment Error Details")
            End If
        End If

    End Sub

    Private Sub wizAckRead_FinishClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles wizAckRead.FinishClick
        Me.Close()
    End Sub
End Class
