''' <summary>
''' Prints each active managed-care contract with its client, policy, insurer, provider, visit
''' counts and the procedures it covers. LoadProperties picks the option tabs and fields the base
''' Report offers. GenerateParentSQL turns the client, provider and insurer selections into filters
''' on the contract query, written once in Access syntax and once in SQL Server syntax.
''' GenerateChildSQL supplies the procedure rows. While printing, BeforePrint handlers hide the
''' notes table, restyle the procedures label from its text, and give the usage subreport the
''' current row and selected IDs before it loads its own data.
''' </summary>
Public Class ManagedCareDetailByClient
    Inherits Report

    ''' <summary>
    ''' ShowClientNotesField is read again when tblNotes prints, so turning it off here also hides
    ''' the notes table.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        Me.ShowBasicTab = True
        Me.ShowAdvancedTab = True
        Me.ShowClientsTab = True
        Me.ShowProvidersTab = True
        Me.ShowInsuranceCompanyTab = True
        Me.ShowGrpReportTitle = True
        Me.ShowClientNotesField = True
    End Sub

    Public Overrides Sub SetReportTitle()
        Me.lblTitle.Text = Me.ReportTitle
    End Sub
    Public Overrides Sub GenerateParentSQL()
        ' strSQL starts empty and is the only value given to ParentSQLStatement at the end, so the
        ' query below is built whole in this method.
        MyBase.GenerateParentSQL()

        Dim strSQL As String
        strSQL = ""
        ' The Access branch joins text with &, branches with IIF and formats dates with Format.
        ' The other branch does the same with +, CASE and CONVERT style 101, which is also
        ' mm/dd/yyyy.
        If Common.DBType = DBTypes.Access Then
            strSQL = strSQL & "SELECT clients.clntid, Clients.ClntLastName & ', ' & Clients.ClntFirstName AS ClntName, Clients.ClntNotes, "
            strSQL = strSQL & "ProvLastName & ', ' & ProvFirstName As ProvName, Cpols.CPolId,CareId ,insr.InsrName,Cpols.CpolType, Cpols.CpolActiveind, "
            ' Every CpolType other than 'P' counts as secondary, so CpolType 'P' with
            ' CpolActiveind 0 gives 'Inactive Primary' and CpolType 'S' with 1 gives 'Active
            ' Secondary'.
            strSQL = strSQL & "IIF(Cpols.CpolType='P', IIF(Cpols.CpolActiveind=1,'Active Primary','Inactive Primary'), IIF(Cpols.CpolActiveind=1,'Active Secondary','Inactive Secondary')) as InsrLabel, "
            strSQL = strSQL & "CareFromDate,CareToDate, CareVisitsAuthorized,CareVisitsRemaining,CareVisitsUsed, IIF(CareActiveind=1,'Yes','No') as CareActive,CareAuthorizationNumber,CareAuthorizationDate,CareNotes,CareIncludeAllProcInd, IIF(CareIncludeAllProcInd = 1, 'All procedures included.', 'Procedures Included') AS ProceduresLabel, "
            strSQL = strSQL & "Format(CareFromDate, 'mm/dd/yyyy') as CareFromDateFormated, "
            strSQL = strSQL & "Format(CareToDate, 'mm/dd/yyyy') as CareToDateFormated, "
            ' Access lets this expression reuse the aliases InsrLabel and CareFromDateFormated
            ' from earlier in the same SELECT. The SQL Server branch must repeat the full
            ' expressions instead.
            strSQL = strSQL & "(InsrLabel & ' Policy: ' & insr.InsrName) AS PolicyLabel, "
            ' With 10 visits authorized, 4 used and 6 remaining, the label ends with "6 visits
            ' remaining (10 visits authorized and 4 used)".
            strSQL = strSQL & "('Contract: ' & CareFromDateFormated & ' to ' & CareToDateFormated & '. ' & CareVisitsRemaining & ' visits remaining (' & CareVisitsAuthorized & ' visits authorized and ' & CareVisitsUsed & ' used)') AS ContractLabel, Cpols.CpolType AS CPolicyType, CareCommaDelimProvIds "
            ' The inner joins drop clients with no policy, policies with no contract and policies
            ' with no matching insurer. The left join keeps clients that have no provider.
            strSQL = strSQL & "FROM (((Clients INNER JOIN ClientInsurancePolicies as Cpols ON Clients.ClntId = Cpols.ClntId) INNER JOIN ClientManagedCareContracts on CPols.CPolId = ClientManagedCareContracts.CPolid ) LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId) INNER JOIN InsuranceCompanies as Insr ON Cpols.InsrId = insr.InsrId "
            ' 1 = 1 lets every optional filter below start with AND. Because of CareActiveInd = 1,
            ' CareActive is always 'Yes'.
            strSQL = strSQL & "WHERE 1 = 1 AND CareActiveInd = 1 "

            '#1 - Built SQL statement to use client options
            Select Case SelectedClients
                ' AllClients adds no condition. The other cases narrow the rows by client active
                ' flag or by the chosen IDs.
                Case ClientOptions.ActiveClientsOnly
                    strSQL = strSQL & "AND ClntActiveInd = 1 "
                Case ClientOptions.InactiveClientsOnly
                    strSQL = strSQL & "AND ClntActiveInd = 0 "
                Case ClientOptions.AllClients
                Case ClientOptions.SelectedClients
                    ' The text GenerateInClause returns is appended straight after the column
                    ' name, so it must begin with its own operator.
                    strSQL = strSQL & "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            '#2 - Built SQL statement to use provider options
            Select Case SelectedProviders
                Case ProviderOptions.AllProviders
                Case ProviderOptions.SelectedProviders
                    ' Rows whose provider left join found nothing have a null ProvId, so a
                    ' condition on Providers.ProvId can remove clients with no provider.
                    strSQL = strSQL & "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select

            '#3 - Built SQL statement to use Insurance company options
            Select Case SelectedInsCompanies
                Case InsCompanyOptions.AllInsCompanies
                Case InsCompanyOptions.SelectedInsCompanies
                    strSQL = strSQL & "AND Insr.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

        Else
            ' Every DBType other than Access takes this branch.
            strSQL = strSQL & "SELECT clients.clntid, Clients.ClntLastName + ', ' + Clients.ClntFirstName AS ClntName, Clients.ClntNotes, "
            strSQL = strSQL & "ProvLastName + ', ' + ProvFirstName As ProvName, Cpols.CPolId,CareId ,insr.InsrName,Cpols.CpolType, Cpols.CpolActiveind, "
            strSQL = strSQL & "(CASE WHEN Cpols.CpolType='P' THEN (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Primary' ELSE 'Inactive Primary' END) ELSE (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Secondary' ELSE 'Inactive Secondary' END) END) as InsrLabel, "
            strSQL = strSQL & "CareFromDate,CareToDate, CareVisitsAuthorized,CareVisitsRemaining,CareVisitsUsed, (CASE WHEN CareActiveind=1 THEN 'Yes' ELSE 'No' END) as CareActive,CareAuthorizationNumber,CareAuthorizationDate,CareNotes,CareIncludeAllProcInd, (CASE WHEN CareIncludeAllProcInd = 1 THEN 'All procedures included.' ELSE 'Procedures Included' END) AS ProceduresLabel, "
            strSQL = strSQL & "CONVERT(varchar(10), CareFromDate, 101) as CareFromDateFormated, "
            strSQL = strSQL & "CONVERT(varchar(10), CareToDate, 101) as CareToDateFormated, "
            ' The InsrLabel CASE is written out again because SQL Server does not allow a SELECT
            ' alias to be used within the same SELECT list.
            strSQL = strSQL & "((CASE WHEN Cpols.CpolType='P' THEN (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Primary' ELSE 'Inactive Primary' END) ELSE (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Secondary' ELSE 'Inactive Secondary' END) END) + ' Policy: ' + insr.InsrName) AS PolicyLabel, "
            ' The visit counts are cast to varchar so that + joins them as text rather than trying
            ' to convert the literal text to numbers.
            strSQL = strSQL & "('Contract: ' + CONVERT(varchar(10), CareFromDate, 101) + ' to ' + CONVERT(varchar(10), CareToDate, 101) + '. ' + CAST(CareVisitsRemaining as varchar) + ' visits remaining (' + CAST(CareVisitsAuthorized as varchar) + ' visits authorized and ' + CAST(CareVisitsUsed as varchar) + ' used)') AS ContractLabel, Cpols.CpolType AS CPolicyType, CareCommaDelimProvIds "
            strSQL = strSQL & "FROM (((Clients INNER JOIN ClientInsurancePolicies as Cpols ON Clients.ClntId = Cpols.ClntId) INNER JOIN ClientManagedCareContracts on CPols.CPolId = ClientManagedCareContracts.CPolid ) LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId) INNER JOIN InsuranceCompanies as Insr ON Cpols.InsrId = insr.InsrId "
            strSQL = strSQL & "WHERE 1 = 1 AND CareActiveInd = 1 "

            '#1 - Built SQL statement to use client options
            Select Case SelectedClients
                Case ClientOptions.ActiveClientsOnly
                    strSQL = strSQL & "AND ClntActiveInd = 1 "
                Case ClientOptions.InactiveClientsOnly
                    strSQL = strSQL & "AND ClntActiveInd = 0 "
                Case ClientOptions.AllClients
                Case ClientOptions.SelectedClients
                    strSQL = strSQL & "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            '#2 - Built SQL statement to use provider options
            Select Case SelectedProviders
                Case ProviderOptions.AllProviders
                Case ProviderOptions.SelectedProviders
                    strSQL = strSQL & "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select

            '#3 - Built SQL statement to use Insurance company options
            Select Case SelectedInsCompanies
                Case InsCompanyOptions.AllInsCompanies
                Case InsCompanyOptions.SelectedInsCompanies
                    strSQL = strSQL & "AND Insr.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

        End If

        ParentSQLStatement = strSQL

    End Sub

    Public Overrides Sub GenerateChildSQL()
        Dim strSQL As String

        strSQL = ""
        ' There is no WHERE clause, so every contract procedure is returned. CareId is the column
        ' this query shares with the parent query. The left join keeps procedures whose ProcId has
        ' no code, leaving ProcCode and ProcDescription null.
        strSQL = strSQL & "SELECT CareId, ProcCode, ProcDescription FROM ContractProcedures Left Join ProcedureCodes On ContractProcedures.ProcId = ProcedureCodes.ProcId "

        ChildSQLStatement = strSQL

    End Sub

    Private Sub tblNotes_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles tblNotes.BeforePrint
        tblNotes.Visible = ShowClientNotesField
    End Sub

    Private Sub lblProcedures_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblProcedures.BeforePrint
        ' The label shows ProceduresLabel from the parent query. 'All procedures included.'
        ' matches and prints as plain text. 'Procedures Included' does not match and is styled as
        ' a shaded header above the listed procedures. Contains is case-sensitive.
        If lblProcedures.Text.Contains("All") Then
            lblProcedures.BackColor = Color.Transparent
            lblProcedures.ForeColor = Color.Black
            lblProcedures.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblProcedures.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Else
            lblProcedures.BackColor = Color.Gainsboro
            lblProcedures.ForeColor = Color.SteelBlue
            lblProcedures.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            lblProcedures.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        End If
    End Sub

    Private Sub ManagedCareDetailSubReport_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ManagedCareDetailSubReport.BeforePrint
        Dim mySubReport As ManagedCareDetailSubReport

        ' TryCast returns Nothing when the source is not a ManagedCareDetailSubReport, and then
        ' nothing in this handler changes it.
        mySubReport = TryCast(ManagedCareDetailSubReport.ReportSource, ManagedCareDetailSubReport)
        If Not mySubReport Is Nothing Then
            ' The subreport needs the current parent row and the same ID selections before
            ' GetReportData runs, so these assignments must come first.
            mySubReport.MasterRow = Me.GetCurrentRow
            mySubReport.ColClientID = Me.ColClientID
            mySubReport.ColProviderID = Me.ColProviderID
            mySubReport.ColInsuranceCompanyID = Me.ColInsuranceCompanyID
            mySubReport.ColActionsID = Me.ColActionsID
            ' DataSource is set to the subreport's own dataset before loading, and is then checked
            ' again because GetReportData may leave it Nothing.
            mySubReport.DataSource = mySubReport.ManagedCareUsageDS1

            mySubReport.GetReportData()

            ' The subreport is hidden when there is no data source or CareUsage has zero rows, so
            ' a contract with no usage prints no empty block.
            If mySubReport.DataSource Is Nothing Then
                mySubReport.Visible = False
            ElseIf CType(mySubReport.DataSource, ManagedCareUsageDS).CareUsage.Rows.Count = 0 Then
                mySubReport.Visible = False
            Else
                mySubReport.Visible = True
            End If

        End If
    End Sub
End Class
