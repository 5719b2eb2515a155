' Shows an X12 999 acknowledgement and an 837 claim file in two tree lists so the user can see
' which claim segments the acknowledgement reports as bad. The browse handlers keep the chosen
' paths in ackfilepath and clmfilepath. LoadAckFile parses the acknowledgement, fills errorlist
' with one ErrorPointer per IK3 segment and sets ackgroupno. LoadClaimFile then reads the claim,
' compares its GS group number with ackgroupno and, on a match, tags numbered segments whose
' position equals an error's SegmentPosition. LoadAckFile must run first, because the claim pass
' reads the error list and group number it leaves behind.
Imports Edidev.FrameworkEDI
Imports System.Data.SqlClient
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.XtraEditors
Imports System.ComponentModel

Partial Public Class frmAckWizard
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnedtAckFile_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnedtAckFile.ButtonClick
        ' The shared dialog's filter is set again on every click, so each button lists its own
        ' extension first.
        dlgFile.Filter = "Acknowledgement Files (*.999)|*.999|All files (*.*)|*.*"
        If dlgFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            btnedtAckFile.Text = dlgFile.FileName
            ackfilepath = dlgFile.FileName
        End If
    End Sub

    Private Sub btnedtClaimFile_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnedtClaimFile.ButtonClick
        dlgFile.Filter = "Claim Files (*.837)|*.837|All files (*.*)|*.*"
        If dlgFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            btnedtClaimFile.Text = dlgFile.FileName
            clmfilepath = dlgFile.FileName
        End If
    End Sub

    Private Sub rdgrpClaimFileExists_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdgrpClaimFileExist.SelectedIndexChanged
        ' Index 0 shows the claim-file picker and any other index hides it.
        If rdgrpClaimFileExist.SelectedIndex = 0 Then
            lblClmFileDesc.Visible = True
            lblClaimFilePath.Visible = True
            btnedtClaimFile.Visible = True
        Else
            lblClmFileDesc.Visible = False
            lblClaimFilePath.Visible = False
            btnedtClaimFile.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Walks the acknowledgement segment by segment into tlstAckContent, turning IK3/IK4 pairs into
    ''' ErrorPointer entries and remembering the AK1 group number and the AK2 reference.
    ''' </summary>
    Private Sub LoadAckFile(ByVal filepath As String)
        Dim segarea As Integer
        Dim segline As Long
        Dim strmsg As String
        Dim objpointer As ErrorPointer
        Dim seDocA As ediDocument
        Dim seSchemasA As ediSchemas
        Dim seSchemaA As ediSchema
        Dim seSeg As ediDataSegment
        Dim seWarnings As ediWarnings
        Dim strFilepath As String
        Dim strfileLoc As String
        Dim trno As TreeListNode
        Dim strID As String
        Dim strloopsect As String
        Dim strstring As String

        strFilepath = AppDomain.CurrentDomain.BaseDirectory
        ' errorlist is replaced before the Nothing check, so even a call without a path drops the
        ' errors of an earlier acknowledgement.
        errorlist = New List(Of ErrorPointer)
        '--------------------------------------------------------------------------------
        ' This sub load the 999 file into tree list 
        '--------------------------------------------------------------------------------
        If filepath Is Nothing Then
            Exit Sub
        End If

        hlinkAckFileLoc.Text = filepath
        '   Standard file check
        strFilepath = AppDomain.CurrentDomain.BaseDirectory
        strfileLoc = strFilepath + "999_005010X231A1.SEF"

        '   Import file
        '   Set edi file location to Tree Node
        strfileLoc = filepath
        seDocA = New ediDocument
        seDocA.CursorType = DocumentCursorTypeConstants.Cursor_ForwardOnly
        seSchemasA = seDocA.GetSchemas
        seSchemasA.EnableStandardReference = False
        ' The schema file is read from the application's base directory.
        seDocA.ImportSchema(strFilepath + "999_005010X231A1.SEF", SchemaTypeIDConstants.Schema_Standard_Exchange_Format)

        ' The segment terminator is a tilde followed by a carriage return only, unlike the CR LF
        ' set in LoadClaimFile.
        seDocA.SegmentTerminator = "~" & vbCr
        seDocA.ElementTerminator = "*"
        seDocA.CompositeTerminator = ":"
        seDocA.ReleaseIndicator = "\"
        ' The outer Finally closes the document even if loading or walking the segments throws.
        Try
        seDocA.LoadEdi(strfileLoc)

        seSeg = seDocA.FirstDataSegment
        tlstAckContent.ClearNodes()
        ' Appends are batched in an unbound load, and the inner Finally always ends it.
        tlstAckContent.BeginUnboundLoad()
        Try

        trno = Nothing
        ' Only area-1 segments are numbered, starting at 1.
        segline = 1
        objpointer = Nothing
        While Not (seSeg Is Nothing)
            segarea = seSeg.Area
            strID = seSeg.ID
            strloopsect = seSeg.LoopSection
            strmsg = ""
            ' Area-0 segments are shown without a number, and segments of any area other than 0 or
            ' 1 are neither shown nor counted.
            If segarea = 0 Then
                tlstAckContent.AppendNode(New Object() {"", seSeg.SegmentBuffer, strmsg}, trno)
            ElseIf segarea = 1 Then
                ' Every segment inside the IK3 loop under AK2 is stored with the current error
                ' pointer.
                If strloopsect.StartsWith("AK2;IK3") Then
                    'error segment
                    'save pointer

                    If seSeg.ID = "IK3" Then
                        ' For example, an IK3 whose second element is 12 gives a pointer with
                        ' SegmentPosition 12, and LoadClaimFile later matches it against the
                        ' twelfth numbered claim segment.
                        objpointer = New ErrorPointer
                        objpointer.SegmentPosition = seSeg.DataElementValue(2)
                        objpointer.LoopID = seSeg.DataElementValue(3)
                        objpointer.SegErrorCode = seSeg.DataElementValue(4)
                        errorlist.Add(objpointer)

                        strmsg = "Segment=" & seSeg.DataElementValue(2) & "  |" & " Loop=" & seSeg.DataElementValue(3) & "  |" & " ErrorCode=" & seSeg.DataElementValue(4) & "-" & GetSegmentErrDescription(seSeg.DataElementValue(4))
                    End If
                    If seSeg.ID = "IK4" Then
                        ' IK4 fills in the pointer made by the most recent IK3. If no IK3 came
                        ' first, only the message text is built.
                        If Not objpointer Is Nothing Then
                            objpointer.ElementPosition = seSeg.DataElementValue(1, 1)
                            objpointer.RefNum = seSeg.DataElementValue(2)
                            objpointer.DataErrorCode = seSeg.DataElementValue(3)
                            objpointer.BadData = seSeg.DataElementValue(4)
                        End If
                        strmsg = "Element=" & seSeg.DataElementValue(1, 1) & "  |" & " Ref=" & seSeg.DataElementValue(2) & "  |" & " ErrorCode=" & seSeg.DataElementValue(3) & "-" & GetDataErrDescription(seSeg.DataElementValue(3)) & "  | Bad Data='" & seSeg.DataElementValue(4) & "'"
                    End If

                    ' The fourth column holds the pointer, so the IK3, its IK4 and any other
                    ' segment in that loop all refer to one ErrorPointer object.
                    tlstAckContent.AppendNode(New Object() {segline, seSeg.SegmentBuffer, strmsg, objpointer}, trno)
                Else
                    ' Leaving the loop clears the pointer, so a later IK4 cannot fill in an older
                    ' IK3's entry.
                    objpointer = Nothing
                    If seSeg.ID = "AK1" Then
                        strmsg = "Claim Ref Number=" + seSeg.DataElementValue(2)
                        ' LoadClaimFile compares this value with the claim's GS group number.
                        ackgroupno = seSeg.DataElementValue(2)
                    End If
                    If (seSeg.ID = "AK2") Then
                        strmsg = "Ack Ref Number=" + seSeg.DataElementValue(2)
                        ' Integer.Parse throws on a non-numeric value, which ends the load through
                        ' both Finally blocks.
                        ackrefnumb = Integer.Parse(seSeg.DataElementValue(2))
                    End If


                    tlstAckContent.AppendNode(New Object() {segline, seSeg.SegmentBuffer, strmsg, Nothing}, trno)
                End If

                segline = segline + 1
            End If
            ' Advances the forward-only cursor, and the loop ends when Next yields Nothing.
            ediDataSegment.Set(seSeg, seSeg.Next)
        End While

        Finally
        tlstAckContent.EndUnboundLoad()
        End Try
        Finally
        seDocA.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Fills tlstClmContent with the claim's segments and marks those named by errorlist, using the
    ''' group number and errors left by LoadAckFile.
    ''' </summary>
    Private Sub LoadClaimFile(ByVal filepath As String)
        Dim segarea As Integer
        Dim segline As Long
        Dim strmsg As String
        Dim seDocA As ediDocument
        Dim seSchemasA As ediSchemas
        Dim seSchemaA As ediSchema
        Dim seSeg As ediDataSegment
        Dim seWarnings As ediWarnings
        Dim strFilepath As String
        Dim strfileLoc As String
        Dim trno As TreeListNode
        Dim strID As String
        Dim strloopsect As String
        Dim objpointer As ErrorPointer
        Dim objErr As ErrorPointer

        '--------------------------------------------------------------------------------
        ' This sub will read the 837 claim file into the tree list
        '--------------------------------------------------------------------------------
        '-------------------------------------------------------------------
        ' Import the claim file into the tree list
        '-------------------------------------------------------------------
        strFilepath = AppDomain.CurrentDomain.BaseDirectory
        If filepath Is Nothing Then
            Exit Sub
        End If

        hlinkClmFileLoc.Text = filepath
        strFilepath = AppDomain.CurrentDomain.BaseDirectory
        strfileLoc = strFilepath + "837_005010X222A1.SEF"

        '   Import file
        strfileLoc = filepath
        seDocA = New ediDocument
        seDocA.CursorType = DocumentCursorTypeConstants.Cursor_ForwardOnly
        seSchemasA = seDocA.GetSchemas
        seSchemasA.EnableStandardReference = False
        seDocA.ImportSchema(strFilepath + "837_005010X222A1.SEF", SchemaTypeIDConstants.Schema_Standard_Exchange_Format)
        ' Segments here end with a tilde and CR LF, not the lone carriage return used for the
        ' acknowledgement.
        seDocA.SegmentTerminator = "~" & vbCrLf
        seDocA.ElementTerminator = "*"
        seDocA.CompositeTerminator = ":"
        seDocA.ReleaseIndicator = "\"
        Try
        seDocA.LoadEdi(strfileLoc)

        seSeg = seDocA.FirstDataSegment
        tlstClmContent.ClearNodes()
        tlstClmContent.BeginUnboundLoad()
        Try

        trno = Nothing
        segline = 1
        While Not (seSeg Is Nothing)
            ' The match is cleared for each segment, so a tag never carries over to the next one.
            objErr = Nothing
            segarea = seSeg.Area
            strmsg = ""
            If segarea = 0 Then
                ' GS element 6 is compared with ackgroupno to set filematch and the warning text.
                ' If no GS segment appears, filematch keeps whatever value an earlier call left.
                If (seSeg.ID = "GS") Then
                    clmgroupno = seSeg.DataElementValue(6)
                    tlstClmContent.AppendNode(New Object() {"", seSeg.SegmentBuffer, "Claim Ref Number = " + seSeg.DataElementValue(6)}, trno)
                    If (clmgroupno <> ackgroupno) Then
                        lblWarning.Text = "WARNING ! The acknowledgement and claim file do not match."
                        filematch = False
                    Else
                        lblWarning.Text = ""
                        filematch = True
                    End If
                Else
                    tlstClmContent.AppendNode(New Object() {"", seSeg.SegmentBuffer, Nothing}, trno)
                End If
            Else
                ' Every non-zero area is numbered here, whereas the acknowledgement numbers only
                ' area 1. Errors are shown only when the group numbers matched.
                If filematch Then

                    ' Only the first error with an equal SegmentPosition is shown, so when two
                    ' IK3s name the same segment the later one is not displayed. For example,
                    ' entries with positions 5 and 12 tag the fifth and twelfth numbered segments.
                    objErr = errorlist.Where(Function(er) (er.SegmentPosition = segline)).Select(Function(er) (er)).FirstOrDefault
                    If objErr Is Nothing Then
                        tlstClmContent.AppendNode(New Object() {segline, seSeg.SegmentBuffer, Nothing, Nothing}, trno)
                    Else
                        ' The text uses the IK4 details stored on the pointer, and the pointer
                        ' itself goes in the fourth column as in the acknowledgement tree.
                        tlstClmContent.AppendNode(New Object() {segline, seSeg.SegmentBuffer, " ** ERROR ** Element " + objErr.ElementPosition + " : Error Code " + objErr.DataErrorCode + "-" + GetDataErrDescription(objErr.DataErrorCode) + "  : Bad Data '" + objErr.BadData + "'", objErr}, trno)
                    End If
                Else
                    tlstClmContent.AppendNode(New Object() {segline, seSeg.SegmentBuffer, Nothing, Nothing}, trno)
                End If

                ' The count goes up only for numbered segments, which keeps it in step with the
                ' positions compared above.
                segline = segline + 1
            End If
            ediDataSegment.Set(seSeg, seSeg.Next)
        End While

        Finally
        tlstClmContent.EndUnboundLoad()
        End Try
        Finally
        seDocA.Close()
        End Try

    End Sub

End Class
