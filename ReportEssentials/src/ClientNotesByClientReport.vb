' Builds a notes report that lists clients with non-null notes alongside their provider's name.
' LoadProperties turns on the basic tab, the clients tab and the report-title group, and
' SetReportTitle copies ReportTitle into lblTitle. GenerateParentSQL assembles the query from
' SelectedClients and ReportInternalName and stores the text in ParentSQLStatement.
Imports ReportEssentials.Report
Imports DevExpress.XtraReports.UI
Public Class ClientNotesByClientReport
    Inherits ReportEssentials.Report

    Public Overrides Sub LoadProperties()
        Me.ShowBasicTab = True
        Me.ShowClientsTab = True
        Me.ShowGrpReportTitle = True
    End Sub

    Public Overrides Sub SetReportTitle()
        'This sub  Sets the actual report title
        lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub GenerateParentSQL()
        'This Sub will generate the SQL statment

        Dim strParentSQL As String

        strParentSQL = ""

        ' Access joins strings with &, while other database types use +; apart from that, both
        ' branches build the same text.
        If Common.DBType = DBTypes.Access Then

            strParentSQL &= "SELECT Clients.ClntId, ClntLastName & ', ' & ClntFirstName AS ClntName, ClntNotes, "
            strParentSQL &= "Providers.ProvID, ProvLastName & ', ' & ProvFirstName AS ProvName "
            ' The LEFT JOIN keeps clients who have no matching provider row.
            strParentSQL &= "FROM (Clients LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId) "
            ' The WHERE clause always exists, so every filter appended below can safely start with
            ' AND.
            strParentSQL &= "WHERE(ClntNotes Is Not Null) "
            ' Add conditions depending on selected clients
            Select Case SelectedClients
                Case ClientOptions.ActiveClients
                    strParentSQL &= "AND ClntActiveInd = 1 "
                Case ClientOptions.InActiveClients
                    strParentSQL &= "AND ClntActiveInd = 0 "
                Case ClientOptions.AllClients
                    ' Do nothing all clients
                Case ClientOptions.UseGroupSel
                    ' Only the group-selection case narrows by ID, appending whatever
                    ' GenerateInClause returns for ColClientID; AllClients adds no filter.
                    strParentSQL &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            ' Sort order comes from substrings of the internal name, and "client" is tested first.
            ' For example, "ClientNotesByProvider" contains both words, so it sorts by client
            ' name; a name with neither word gets no ORDER BY.
            If ReportInternalName.ToLower.Contains("client") Then
                strParentSQL &= "ORDER BY ClntLastName, ClntFirstName, Clients.ClntId"
            ElseIf ReportInternalName.ToLower.Contains("provider") Then
                strParentSQL &= "ORDER BY ProvLastName, ProvFirstName, ClntLastName, ClntFirstName, Clients.ClntId"
            End If

        Else

            strParentSQL &= "SELECT Clients.ClntId, ClntLastName + ', ' + ClntFirstName AS ClntName, ClntNotes, "
            strParentSQL &= "Providers.ProvID, ProvLastName + ', ' + ProvFirstName AS ProvName "
            strParentSQL &= "FROM (Clients LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId) "
            strParentSQL &= "WHERE(ClntNotes Is Not Null) "
            ' Add conditions depending on selected clients
            Select Case SelectedClients
                Case ClientOptions.ActiveClients
                    strParentSQL &= "AND ClntActiveInd = 1 "
                Case ClientOptions.InActiveClients
                    strParentSQL &= "AND ClntActiveInd = 0 "
                Case ClientOptions.AllClients
                    ' Do nothing all clients
                Case ClientOptions.UseGroupSel
                    strParentSQL &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            If ReportInternalName.ToLower.Contains("client") Then
                strParentSQL &= "ORDER BY ClntLastName, ClntFirstName, Clients.ClntId"
            ElseIf ReportInternalName.ToLower.Contains("provider") Then
                strParentSQL &= "ORDER BY ProvLastName, ProvFirstName, ClntLastName, ClntFirstName, Clients.ClntId"
            End If

        End If

        ' The query is not run here; it is only stored in ParentSQLStatement.
        ParentSQLStatement = strParentSQL

    End Sub
End Class
