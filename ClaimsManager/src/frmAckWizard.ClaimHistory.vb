' Builds the claim-history part of the acknowledgement wizard. LoadClaimHistory finds the
' interchange whose transaction header key equals ackrefnumb and binds it to a four-level
' master-detail grid. The grid's master-row events then supply each lower level on demand:
' interchange to billing info, billing info to subscriber or dependent rows, and those rows to
' claim details. LoadClaimHistory must run first, because it creates the eclaimdata context that
' the billing-level join also reads. Unbound-column handlers compose display names, a tree-list
' handler paints rows red whose line number is in errorlist, and two lookups turn error codes into
' text.
Partial Public Class frmAckWizard
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' If ackrefnumb is Nothing or empty, the method does nothing and the grid keeps whatever it
    ''' was bound to before. Each call otherwise replaces eclaimdata with a new context.
    ''' </summary>
    Private Sub LoadClaimHistory()
        If Not String.IsNullOrEmpty(ackrefnumb) Then
            eclaimdata = New TorteDex.ElectronicClaimEntities(GetElecClaimEntityConnection)
            ' The query joins Interchange to FuncGroup to Header and selects only the interchange.
            ' An interchange therefore appears once for every header that matches, because the
            ' join is not made distinct.
            Dim intercnge = (From i In eclaimdata.Interchanges
                        Join f In eclaimdata.FuncGroups On i Equals f.Interchange
                        Join h In eclaimdata.Headers On f Equals h.FuncGroup
                        Where h.Headerkey = ackrefnumb
                     Select i)
            ' The query is bound without ToList, so it runs when the grid enumerates it. It runs
            ' through eclaimdata, which must still be usable at that point.
            grdElecClaims.DataSource = intercnge

        End If
    End Sub
    ''' <summary>
    ''' This handler runs for every cell the tree list styles, so it rebuilds the list of flagged
    ''' positions each time. It tests the node's line-number column rather than the cell being
    ''' drawn, so every cell of a flagged node turns red.
    ''' </summary>
    Private Sub tlstClmContent_NodeCellStyle(sender As Object, e As DevExpress.XtraTreeList.GetCustomNodeCellStyleEventArgs) Handles tlstClmContent.NodeCellStyle
        Dim linecollection = (From l In errorlist
                              Select l.SegmentPosition).ToList()
        ' The cell value is compared as text, so it must match the text form of SegmentPosition
        ' exactly.
        If linecollection.Contains(e.Node.GetValue(colClmLineNo).ToString) Then
            e.Appearance.ForeColor = Color.Red

        End If


    End Sub
    ''' <summary>
    ''' Matching is exact and case-sensitive. An unlisted, empty or Nothing code returns Nothing, so
    ''' callers must handle a missing description.
    ''' </summary>
    Function GetSegmentErrDescription(errcode As String) As String
        Dim errdescription As String = Nothing
        Select Case errcode
            Case "1"
                errdescription = "Unrecognized Segment ID"
            Case "2"
                errdescription = "Unexpected segment"
            Case "3"
                errdescription = "Required Segment Missing"
            Case "4"
                errdescription = "Loop Occurs Over Max Times"
            Case "5"
                errdescription = "Segment Exceeds Max Use"
            Case "6"
                errdescription = "Segment Not in Defined Transaction Set"
            Case "7"
                errdescription = "Segment Not in Proper Sequence"
            Case "8"
                errdescription = "Segment Has Data Element Errors"
            Case "I4"
                errdescription = "Implementation 'Not Used' segment Present"
            Case "I6"
                errdescription = "Implementation Dependent Segment Missing"
            Case "I7"
                errdescription = "Implementation Loop Occurs Under Minimum Times"
            Case "I8"
                errdescription = "Implementation Segment Below Minimum Use"
            Case "I9"
                errdescription = "Implementation Dependent 'Not Used' Segment Present"

        End Select
        Return errdescription
    End Function
    ''' <summary>
    ''' Codes are compared as strings, so "01" does not match "1". Some codes overlap with the
    ''' segment table but mean something else: "I6" gives "Code Value Not Used in Implementation"
    ''' here and a different text in GetSegmentErrDescription. Callers must therefore choose the
    ''' table by the kind of error.
    ''' </summary>
    Function GetDataErrDescription(errcode As String) As String
        Dim errdescription As String = Nothing
        Select Case errcode
            Case "1"
                errdescription = "Required Data Element Missing"
            Case "2"
                errdescription = "Conditional Required Data Element Missing"
            Case "3"
                errdescription = "Too Many Data Elements"
            Case "4"
                errdescription = "Data Element Too Short"
            Case "5"
                errdescription = "Data Element Too Long"
            Case "6"
                errdescription = "Invalid Character In Data Element"
            Case "7"
                errdescription = "Invalid Code Value"
            Case "8"
                errdescription = "Invalid Date"
            Case "9"
                errdescription = "Invalid Time"
            Case "10"
                errdescription = "Exclusion Condition Violated"
            Case "12"
                errdescription = "Too Many Repititions"
            Case "13"
                errdescription = "Too Many Components"
            Case "I10"
                errdescription = "Implmentation'not Userd'Data Element Present"
            Case "I11"
                errdescription = "Implmentation Too Few Repitions"
            Case "I12"
                errdescription = "Implementation Pattern Match Failure"
            Case "I13"
                errdescription = "Implementation Dependent 'Not Used' Data Element Present"
            Case "I6"
                errdescription = "Code Value Not Used in Implementation"
            Case "19"
                errdescription = "Implementation Dependent Data Element Missing"
        End Select
        Return errdescription
    End Function
    ''' <summary>
    ''' Every interchange row exposes exactly one detail level, which is the billing info below.
    ''' </summary>
    Private Sub grdvwMain_MasterRowGetRelationCount(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwElecMain.MasterRowGetRelationCount
        e.RelationCount = 1
    End Sub

    ''' <summary>
    ''' Only the first functional group's first header is consulted, so billing info under any other
    ''' group or header never shows. First throws if the interchange has no group or the group has
    ''' no header.
    ''' </summary>
    Private Sub grdvwMain_MasterRowEmpty(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwElecMain.MasterRowEmpty
        Dim intercharge As TorteDex.Interchange = grdvwElecMain.GetRow(e.RowHandle)

        ' When there is no billing info, IsEmpty is True and the row shows no expand button. The
        ' test follows the same First and First path as GetChildList, so the button agrees with
        ' the rows that are shown.
        e.IsEmpty = intercharge.FuncGroups.First().Headers.First().BillingInfoes.Count = 0
    End Sub

    Private Sub grdvwMain_MasterRowGetRelationName(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwElecMain.MasterRowGetRelationName
        e.RelationName = "BillingInfo"
    End Sub

    Private Sub grdvwMain_MasterRowGetLevelDefaultView(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwElecMain.MasterRowGetLevelDefaultView
        ' The relation name and this default view must stay paired with the child list, because
        ' grdvwBilling's handlers cast each row to BillingInfo.
        e.DefaultView = grdvwBilling
    End Sub

    Private Sub grdvwMain_MasterRowGetChildList(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwElecMain.MasterRowGetChildList
        Dim intercharge As TorteDex.Interchange = grdvwElecMain.GetRow(e.RowHandle)

        e.ChildList = intercharge.FuncGroups.First().Headers.First().BillingInfoes.ToList()
    End Sub
    ''' <summary>
    ''' When GetRow returns Nothing, IsEmpty is left at whatever value the grid passed in.
    ''' </summary>
    Private Sub grdvwBilling_MasterRowEmpty(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwBilling.MasterRowEmpty
        Dim billinfo As TorteDex.BillingInfo = sender.GetRow(e.RowHandle)
        If billinfo IsNot Nothing Then
            e.IsEmpty = billinfo.SubscriberInfoes.Count = 0
        End If



    End Sub


    Private Sub grdvwBilling_MasterRowGetChildList(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwBilling.MasterRowGetChildList

        Dim billinfo As TorteDex.BillingInfo = sender.GetRow(e.RowHandle)
        If billinfo IsNot Nothing Then

            ' The Group Join with DefaultIfEmpty is a left outer join. A subscriber with no
            ' dependents yields one row whose Dependent is Nothing and whose client name is the
            ' subscriber's. A subscriber with two dependents yields two rows, each named after its
            ' dependent. The outer source is the loaded navigation collection, so the join runs in
            ' memory against the DependentInfoes read through eclaimdata.
            Dim joinSubsDeps = (From s In billinfo.SubscriberInfoes
                       Group Join d In eclaimdata.DependentInfoes
            On s Equals d.SubscriberInfo Into Details = Group
                       From i In Details.DefaultIfEmpty()
                       Select New ClientSubscriberInfo With {.ClientFirstName = If(i Is Nothing, s.SubFirstName, i.DepFirstName), .clientLastName = If(i Is Nothing, s.SubLastName, i.DepLastName), .SubscribFirstName = s.SubFirstName, .SubscribLastName = s.SubLastName, .DestPayerName = s.PayerName, .Subscriber = s, .Dependent = i})
            e.ChildList = joinSubsDeps.ToList()

        End If

    End Sub


    Private Sub grdvwBilling_MasterRowGetLevelDefaultView(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwBilling.MasterRowGetLevelDefaultView
        e.DefaultView = grdvwSubscriber
    End Sub

    Private Sub grdvwBilling_MasterRowGetRelationCount(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwBilling.MasterRowGetRelationCount
        e.RelationCount = 1
    End Sub


    Private Sub grdvwBilling_MasterRowGetRelationName(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwBilling.MasterRowGetRelationName
        e.RelationName = "Subscriber"

    End Sub


    ''' <summary>
    ''' This mirrors grdvwSubscriber_MasterRowGetChildList. A row without a dependent shows the
    ''' subscriber's own claims, and a dependent row shows that dependent's claims, matching the
    ''' split made by the join. Unlike the billing handlers, it does not check for a Nothing row.
    ''' </summary>
    Private Sub grdvwSubscriber_MasterRowEmpty(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowEmptyEventArgs) Handles grdvwSubscriber.MasterRowEmpty
        Dim clmsdtls As ClientSubscriberInfo = sender.GetRow(e.RowHandle)
        If clmsdtls.Dependent Is Nothing Then
            e.IsEmpty = clmsdtls.Subscriber.ClaimDetails.Count = 0
        Else
            e.IsEmpty = clmsdtls.Dependent.ClaimDetails.Count = 0
        End If
    End Sub

    Private Sub grdvwSubscriber_MasterRowGetChildList(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetChildListEventArgs) Handles grdvwSubscriber.MasterRowGetChildList
        Dim clmsdtls As ClientSubscriberInfo = sender.GetRow(e.RowHandle)
        If clmsdtls.Dependent Is Nothing Then
            e.ChildList = clmsdtls.Subscriber.ClaimDetails.ToList()
        Else
            e.ChildList = clmsdtls.Dependent.ClaimDetails.ToList()
        End If

    End Sub

    Private Sub grdvwSubscriber_MasterRowGetRelationCount(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationCountEventArgs) Handles grdvwSubscriber.MasterRowGetRelationCount
        e.RelationCount = 1
    End Sub
    Private Sub grdvwSubscriber_MasterRowGetRelationName(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetRelationNameEventArgs) Handles grdvwSubscriber.MasterRowGetRelationName

        e.RelationName = "Claims"
    End Sub


    Private Sub grdvwSubscriber_MasterRowGetLevelDefaultView(sender As Object, e As DevExpress.XtraGrid.Views.Grid.MasterRowGetLevelDefaultViewEventArgs) Handles grdvwSubscriber.MasterRowGetLevelDefaultView
        ' grdvwClaims is the last level. Its rows are ClaimDetail objects, as
        ' grdvwClaims_CustomUnboundColumnData expects.
        e.DefaultView = grdvwClaims
    End Sub

    ''' <summary>
    ''' Supplies the unbound provider-name column by joining first and last name with a space.
    ''' String + treats Nothing as empty, so a missing last name leaves a trailing space.
    ''' </summary>
    Private Sub grdvwBilling_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwBilling.CustomUnboundColumnData
        Dim billinfo As TorteDex.BillingInfo = sender.GetRow(e.ListSourceRowIndex)
        If e.Column.Name = "colBillProvName" And e.IsGetData Then
            e.Value = billinfo.BillProvFirstName + " " + billinfo.BillProvLastName
        End If
    End Sub

    ''' <summary>
    ''' The three Ifs are independent, and at most one matches the column being filled. Client name
    ''' comes from the join: dependent names on dependent rows, subscriber names otherwise.
    ''' </summary>
    Private Sub grdvwSubscriber_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwSubscriber.CustomUnboundColumnData
        Dim clmsdtls As ClientSubscriberInfo = sender.GetRow(e.ListSourceRowIndex)

        If e.Column.Name = "colClientName" And e.IsGetData Then
            e.Value = clmsdtls.ClientFirstName + " " + clmsdtls.clientLastName
        End If

        If e.Column.Name = "colSubscriberName" And e.IsGetData Then
            e.Value = clmsdtls.SubscribFirstName + " " + clmsdtls.SubscribLastName
        End If


        If e.Column.Name = "colPayerName" And e.IsGetData Then
            e.Value = clmsdtls.DestPayerName
        End If
    End Sub

    ''' <summary>
    ''' Puts the last name before the first name, so last "A" and first "B" display as "A B".
    ''' </summary>
    Private Sub grdvwClaims_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwClaims.CustomUnboundColumnData
        Dim clmdtl As TorteDex.ClaimDetail = sender.GetRow(e.ListSourceRowIndex)
        If e.Column.Name = "colRendProvName" And e.IsGetData Then
            e.Value = clmdtl.RenderingLastname + " " + clmdtl.RenderingFirstname
        End If

    End Sub
End Class
