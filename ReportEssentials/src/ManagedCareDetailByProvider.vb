' Lists each client's active managed-care contracts with provider, insurer, visit counts and
' covered procedures. LoadProperties turns on the option tabs. GenerateParentSQL builds the main
' query in either Access or SQL Server syntax, filtered by the user's selections, and
' GenerateChildSQL supplies the procedure rows. While printing, BeforePrint handlers show or hide
' the notes table, restyle the procedures label, choose whether the procedures band prints when
' empty, and fill the usage subreport from the current parent row.
Option Strict Off
Option Explicit On
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Public Class ManagedCareDetailByProvider
    Inherits Report
    Public Overrides Sub LoadProperties()
        With Me
            .ShowBasicTab = True
            .ShowAdvancedTab = True
            .ShowClientsTab = True
            .ShowProvidersTab = True
            .ShowInsuranceCompanyTab = True
            .ShowGrpReportTitle = True
            ' tblNotes_BeforePrint reads this flag to decide whether the notes table prints.
            .ShowClientNotesField = True
        End With
    End Sub

    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ' The base routine runs first, and ParentSQLStatement is then assigned from lstrSQL at the
        ' end of this method.
        MyBase.GenerateParentSQL()

        Dim lstrSQL As String = ""
        ' The Access branch builds its labels with &, IIF and Format, and PolicyLabel and
        ' ContractLabel reuse the aliases InsrLabel and CareFromDateFormated from the same SELECT.
        ' For example, CpolType 'P' with CpolActiveind 0 gives 'Inactive Primary', so PolicyLabel
        ' reads 'Inactive Primary Policy: ' followed by InsrName. Any CpolType other than 'P' is
        ' labelled Secondary.
        If Common.DBType = DBTypes.Access Then 'MS-Access
            ' WHERE 1 = 1 lets every optional filter below begin with AND. CareActiveInd = 1 keeps
            ' only active contracts, so the CareActive column is always 'Yes'. Providers is a LEFT
            ' JOIN, so clients without a provider stay in the result unless the Custom provider
            ' filter is applied.
            lstrSQL = lstrSQL & "SELECT clients.clntid, " & _
                "Clients.ClntLastName & ', ' & Clients.ClntFirstName AS ClntName, " & _
                "Clients.ClntNotes, " & _
                "ProvLastName & ', ' & ProvFirstName As ProvName, " & _
                "Cpols.CPolId,CareId ,insr.InsrName,Cpols.CpolType, Cpols.CpolActiveind, " & _
                "IIF(Cpols.CpolType='P', IIF(Cpols.CpolActiveind=1,'Active Primary','Inactive Primary'), IIF(Cpols.CpolActiveind=1,'Active Secondary','Inactive Secondary')) as InsrLabel, " & _
                "CareFromDate,CareToDate, CareVisitsAuthorized,CareVisitsRemaining,CareVisitsUsed, IIF(CareActiveind=1,'Yes','No') as CareActive,CareAuthorizationNumber,CareAuthorizationDate,CareNotes,CareIncludeAllProcInd, IIF(CareIncludeAllProcInd = 1, 'All procedures included.', 'Procedures Included') AS ProceduresLabel, " & _
                "Format(CareFromDate, 'mm/dd/yyyy') as CareFromDateFormated, " & _
                "Format(CareToDate, 'mm/dd/yyyy') as CareToDateFormated, " & _
                "(InsrLabel & ' Policy: ' & insr.InsrName) AS PolicyLabel, " & _
                "('Contract: ' & CareFromDateFormated & ' to ' & CareToDateFormated & '. ' & CareVisitsRemaining & ' visits remaining (' & CareVisitsAuthorized & ' visits authorized and ' & CareVisitsUsed & ' used)') AS ContractLabel, " & _
                "Cpols.CpolType AS CPolicyType, CareCommaDelimProvIds " & _
                "FROM (((Clients INNER JOIN ClientInsurancePolicies as Cpols ON Clients.ClntId = Cpols.ClntId) INNER JOIN ClientManagedCareContracts on CPols.CPolId = ClientManagedCareContracts.CPolid ) LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId) INNER JOIN InsuranceCompanies as Insr ON Cpols.InsrId = insr.InsrId " & _
                "WHERE 1 = 1 AND CareActiveInd = 1 "
            ' All adds no condition. Custom appends the text returned by GenerateInClause for the
            ' chosen ID collection right after the column name.
            Select Case SelectedClients
                Case ClientOptions.Active
                    lstrSQL = lstrSQL & "AND ClntActiveInd = 1 "
                Case ClientOptions.Inactive
                    lstrSQL = lstrSQL & "AND ClntActiveInd = 0 "
                Case ClientOptions.All
                Case ClientOptions.Custom
                    lstrSQL &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            ' Omit adds no provider condition. Custom keeps only rows whose client's ProvId is in
            ' the list, which also drops clients with no provider.
            Select Case SelectedProviders
                Case ProviderOptions.Omit
                Case ProviderOptions.Custom
                    lstrSQL &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select
            Select Case SelectedInsCompanies
                Case InsCompanyOptions.Omit
                Case InsCompanyOptions.Custom
                    lstrSQL &= "AND Insr.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select
        Else 'MS-SQL
            ' This branch gives the same columns as the Access branch. Because SQL Server cannot
            ' reference an alias from the same SELECT, the InsrLabel CASE and the date conversions
            ' are written out again inside PolicyLabel and ContractLabel. Style 101 formats dates
            ' as mm/dd/yyyy, and the visit counts are CAST to VARCHAR so that + joins text instead
            ' of adding numbers.
            lstrSQL = lstrSQL & "SELECT clients.clntid, Clients.ClntLastName + ', ' + Clients.ClntFirstName AS ClntName, Clients.ClntNotes, " & _
               "ProvLastName + ', ' + ProvFirstName As ProvName, " & _
               "Cpols.CPolId,CareId ,insr.InsrName,Cpols.CpolType, Cpols.CpolActiveind, " & _
               "(CASE WHEN Cpols.CpolType='P' THEN (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Primary' ELSE 'Inactive Primary' END) ELSE (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Secondary' ELSE 'Inactive Secondary' END) END) as InsrLabel, " & _
               "CareFromDate,CareToDate, CareVisitsAuthorized,CareVisitsRemaining,CareVisitsUsed, (CASE WHEN CareActiveind=1 THEN 'Yes' ELSE 'No' END) as CareActive,CareAuthorizationNumber,CareAuthorizationDate,CareNotes,CareIncludeAllProcInd, (CASE WHEN CareIncludeAllProcInd = 1 THEN 'All procedures included.' ELSE 'Procedures Included' END) AS ProceduresLabel, " & _
               "CONVERT(VARCHAR(10), CareFromDate, 101) as CareFromDateFormated, " & _
               "CONVERT(VARCHAR(10), CareToDate, 101) as CareToDateFormated, " & _
               "((CASE WHEN Cpols.CpolType='P' THEN (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Primary' ELSE 'Inactive Primary' END) ELSE (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Secondary' ELSE 'Inactive Secondary' END) END) + ' Policy: ' + insr.InsrName) AS PolicyLabel, " & _
               "('Contract: ' + CONVERT(varchar(10), CareFromDate, 101) + ' to ' + CONVERT(varchar(10), CareToDate, 101) + '. ' + CAST(CareVisitsRemaining AS VARCHAR) + ' visits remaining (' + CAST(CareVisitsAuthorized AS VARCHAR) + ' visits authorized and ' + CAST(CareVisitsUsed AS VARCHAR) + ' used)') AS ContractLabel, " & _
               "Cpols.CpolType AS CPolicyType, CareCommaDelimProvIds " & _
               "FROM (((Clients INNER JOIN ClientInsurancePolicies as Cpols ON Clients.ClntId = Cpols.ClntId) INNER JOIN ClientManagedCareContracts on CPols.CPolId = ClientManagedCareContracts.CPolid ) LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId) INNER JOIN InsuranceCompanies as Insr ON Cpols.InsrId = insr.InsrId " & _
               "WHERE 1 = 1 AND CareActiveInd = 1 "
            ' These filters repeat the Access branch exactly, so any change to one branch should
            ' be made to both.
            Select Case SelectedClients
                Case ClientOptions.Active
                    lstrSQL = lstrSQL & "AND ClntActiveInd = 1 "
                Case ClientOptions.Inactive
                    lstrSQL = lstrSQL & "AND ClntActiveInd = 0 "
                Case ClientOptions.All
                Case ClientOptions.Custom
                    lstrSQL &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            Select Case SelectedProviders
                Case ProviderOptions.Omit
                Case ProviderOptions.Custom
                    lstrSQL &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select
            Select Case SelectedInsCompanies
                Case InsCompanyOptions.Omit
                Case InsCompanyOptions.Custom
                    lstrSQL &= "AND Insr.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select
        End If

        ParentSQLStatement = lstrSQL
    End Sub

    Public Overrides Sub GenerateChildSQL()
        Dim lstrSQL As String = ""

        ' This query has no filter and returns every contract procedure. Each row carries CareId,
        ' which the parent query also selects. The LEFT JOIN keeps procedures whose ProcId has no
        ' match in ProcedureCodes, with a null code and description.
        lstrSQL = lstrSQL & "SELECT CareId, ProcCode, ProcDescription FROM ContractProcedures Left Join ProcedureCodes On ContractProcedures.ProcId = ProcedureCodes.ProcId "
        ChildSQLStatement = lstrSQL
    End Sub

    Private Sub tblNotes_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles tblNotes.BeforePrint
        tblNotes.Visible = ShowClientNotesField
    End Sub

    Private Sub lblProcedures_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblProcedures.BeforePrint
        ' The check is case-sensitive. Only 'All procedures included.' contains "All"; 'Procedures
        ' Included' does not. When all procedures are covered, the label prints as plain text.
        ' Otherwise it is styled as a shaded heading with a bottom border, placed above the listed
        ' procedures.
        If lblProcedures.Text.Contains("All") Then
            lblProcedures.BackColor = Drawing.Color.Transparent
            lblProcedures.ForeColor = Drawing.Color.Black
            lblProcedures.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblProcedures.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Else
            lblProcedures.BackColor = Drawing.Color.Gainsboro
            lblProcedures.ForeColor = Drawing.Color.SteelBlue
            lblProcedures.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            lblProcedures.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter

        End If

    End Sub

    Private Sub DetailReport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles DetailReport1.BeforePrint
        ' The value is compared as text, so only an exact "0" turns off printing of this band when
        ' its data source has no rows. Any other value, including a null that converts to an empty
        ' string, lets the band print even when empty.
        If GetCurrentColumnValue("CareVisitsUsed").ToString = "0" Then
            DetailReport1.PrintOnEmptyDataSource = False
        Else
            DetailReport1.PrintOnEmptyDataSource = True
        End If
    End Sub

    Private Sub ManagedCareDetailSubReport_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ManagedCareDetailSubReport.BeforePrint
        '/' We need to populate the sub report.
        Dim lobjSubReport As ReportEssentials.ManagedCareDetailSubReport = TryCast(Me.ManagedCareDetailSubReport.ReportSource, ReportEssentials.ManagedCareDetailSubReport) 'Refer To The Sub Report.
        ' TryCast gives Nothing when ReportSource is not a ManagedCareDetailSubReport, and in that
        ' case the subreport is left as it is.
        If Not lobjSubReport Is Nothing Then '/' Check Yo Kill Error.
            ' Set client column ID. This will be needed to set the subreport parameter
            lobjSubReport.MasterRow = GetCurrentRow()

            ' The subreport receives the same selection collections as this report before
            ' GetReportData runs.
            lobjSubReport.ColClientID = ColClientID
            lobjSubReport.ColProviderID = ColProviderID
            lobjSubReport.ColInsuranceCompanyID = ColInsuranceCompanyID
            lobjSubReport.ColActionsID = ColActionsID

            'Database
            lobjSubReport.DataSource = lobjSubReport.ManagedCareUsageDS1
            ' GetReportData runs only after MasterRow, the collections and DataSource have all
            ' been assigned above.
            lobjSubReport.GetReportData()
            ' OrElse skips the cast when DataSource is Nothing. The subreport is hidden when it
            ' has no data source or its CareUsage table has no rows, so empty usage sections do
            ' not print.
            If lobjSubReport.DataSource Is Nothing OrElse CType(lobjSubReport.DataSource, ManagedCareUsageDS).CareUsage.Rows.Count = 0 Then
                lobjSubReport.Visible = False
            Else
                lobjSubReport.Visible = True
            End If
        End If


    End Sub

End Class
