#Region " Option Statements "

'**********************************************************************************************
'** OPTION SETTINGS
'**********************************************************************************************

Option Explicit On      ' Requires explicit declaration of variables (Default = On)
Option Strict On        ' Restricts implicit data type conversions to only widening
' conversions (Default = Off)
Option Infer Off

#End Region

#Region " Imports Statements "

'**********************************************************************************************
'** IMPORTS
'**********************************************************************************************

#End Region

''' <summary>
''' Builds a report of each client's active managed care contracts, grouped under the insurance
''' policy the contract belongs to, with the contract's procedures and visit usage in nested bands.
''' GenerateParentSQL writes one query in either Access or non-Access syntax, chosen by
''' Common.DBType, and narrows it by the client, provider and insurance company selections.
''' GenerateChildSQL returns procedure rows that carry CareId, the column the parent rows also
''' carry. While the report prints, BeforePrint handlers restyle the procedures label and toggle the
''' notes table. Another handler fills the usage subreport from the current master row and the same
''' selection ID collections, and hides it when it returns no usage rows.
''' </summary>
Public Class ManagedCareDetailByInsurance

#Region " ReportServices Overrides and Overloads "

    ''' <summary>
    ''' ShowClientNotesField is read again by tblNotes_BeforePrint, so turning it on here only makes
    ''' the option available; the printed result follows its value at print time.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        With Me
            .ShowBasicTab = True
            .ShowAdvancedTab = True
            .ShowClientsTab = True
            .ShowProvidersTab = True
            .ShowInsuranceCompanyTab = True
            .ShowGrpReportTitle = True
            .ShowClientNotesField = True
        End With
    End Sub

    Public Overrides Sub SetReportTitle()
        Me.lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ' The base call runs first, but ParentSQLStatement is overwritten at the end with the
        ' string built here.
        MyBase.GenerateParentSQL()
        Dim sql As String = ""

        ' Both branches return the same column names. The Access branch uses &, IIF and Format;
        ' the other uses +, CASE and CONVERT style 101, which also gives mm/dd/yyyy.
        If Common.DBType = DBTypes.Access Then
            sql &= "SELECT clients.clntid, Clients.ClntLastName & ', ' & Clients.ClntFirstName AS ClntName, Clients.ClntNotes, "
            sql &= "ProvLastName & ', ' & ProvFirstName As ProvName, Cpols.CPolId,CareId ,insr.InsrName,Cpols.CpolType, Cpols.CpolActiveind, "
            ' For example, CpolType 'P' with CpolActiveind 0 gives 'Inactive Primary'; any type
            ' other than 'P' is labeled Secondary.
            sql &= "IIF(Cpols.CpolType='P', IIF(Cpols.CpolActiveind=1,'Active Primary','Inactive Primary'), IIF(Cpols.CpolActiveind=1,'Active Secondary','Inactive Secondary')) as InsrLabel, "
            ' The ProceduresLabel text drives lblProcedures_BeforePrint, which tests it for "All".
            sql &= "CareFromDate,CareToDate, CareVisitsAuthorized,CareVisitsRemaining,CareVisitsUsed, IIF(CareActiveind=1,'Yes','No') as CareActive,CareAuthorizationNumber,CareAuthorizationDate,CareNotes,CareIncludeAllProcInd, IIF(CareIncludeAllProcInd = 1, 'All procedures included.', 'Procedures Included') AS ProceduresLabel, "

            sql &= "Format(CareFromDate, 'mm/dd/yyyy') as CareFromDateFormated, "
            sql &= "Format(CareToDate, 'mm/dd/yyyy') as CareToDateFormated, "

            ' In the Access branch, this and ContractLabel reuse the aliases InsrLabel and
            ' CareFromDateFormated from earlier in the same SELECT list. The other branch repeats
            ' the full expressions instead.
            sql &= "(InsrLabel & ' Policy: ' & insr.InsrName) AS PolicyLabel, "

            ' With 10 visits authorized, 4 used and 6 remaining, the label ends "6 visits
            ' remaining (10 visits authorized and 4 used)".
            sql &= "('Contract: ' & CareFromDateFormated & ' to ' & CareToDateFormated & '. ' & CareVisitsRemaining & ' visits remaining (' & CareVisitsAuthorized & ' visits authorized and ' & CareVisitsUsed & ' used)') AS ContractLabel, Cpols.CpolType AS CPolicyType, CareCommaDelimProvIds "
            ' Providers is left-joined, so a client without a provider still appears with an empty
            ' ProvName. The other joins are inner, so a client lacking a policy, contract or
            ' insurer row drops out.
            sql &= "FROM (((Clients INNER JOIN ClientInsurancePolicies as Cpols ON Clients.ClntId = Cpols.ClntId) INNER JOIN ClientManagedCareContracts on CPols.CPolId = ClientManagedCareContracts.CPolid )" & _
                  " LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId)" & _
                  " INNER JOIN InsuranceCompanies as Insr ON Cpols.InsrId = insr.InsrId "
            ' "1 = 1" lets every later filter begin with AND. Only contracts with CareActiveInd =
            ' 1 are kept.
            sql &= "WHERE 1 = 1 AND CareActiveInd = 1 "
        Else
            sql &= "SELECT clients.clntid, Clients.ClntLastName + ', ' + Clients.ClntFirstName AS ClntName, Clients.ClntNotes, "
            sql &= "ProvLastName + ', ' + ProvFirstName As ProvName, Cpols.CPolId,CareId ,insr.InsrName,Cpols.CpolType, Cpols.CpolActiveind, "
            sql &= "(CASE WHEN Cpols.CpolType='P' THEN (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Primary' ELSE 'Inactive Primary' END) ELSE (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Secondary' ELSE 'Inactive Secondary' END) END) as InsrLabel, "
            sql &= "CareFromDate,CareToDate, CareVisitsAuthorized,CareVisitsRemaining,CareVisitsUsed, (CASE WHEN CareActiveind=1 THEN 'Yes' ELSE 'No' END) as CareActive,CareAuthorizationNumber,CareAuthorizationDate,CareNotes,CareIncludeAllProcInd, (CASE WHEN CareIncludeAllProcInd = 1 THEN 'All procedures included.' ELSE 'Procedures Included' END) AS ProceduresLabel, "

            sql &= "CONVERT(varchar(10), CareFromDate, 101) as CareFromDateFormated, "
            sql &= "CONVERT(varchar(10), CareToDate, 101) as CareToDateFormated, "

            sql &= "((CASE WHEN Cpols.CpolType='P' THEN (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Primary' ELSE 'Inactive Primary' END) ELSE (CASE WHEN Cpols.CpolActiveind=1 THEN 'Active Secondary' ELSE 'Inactive Secondary' END) END) + ' Policy: ' + insr.InsrName) AS PolicyLabel, "

            ' Visit counts are cast to VARCHAR so that + concatenates them with the text rather
            ' than adding numbers.
            sql &= "('Contract: ' + CONVERT(varchar(10), CareFromDate, 101) + ' to ' + CONVERT(varchar(10), CareToDate, 101) + '. ' + CAST(CareVisitsRemaining AS VARCHAR) + ' visits remaining (' + CAST(CareVisitsAuthorized AS VARCHAR) + ' visits authorized and ' + CAST(CareVisitsUsed AS VARCHAR) + ' used)') AS ContractLabel, Cpols.CpolType AS CPolicyType, CareCommaDelimProvIds "
            sql &= "FROM (((Clients INNER JOIN ClientInsurancePolicies as Cpols ON Clients.ClntId = Cpols.ClntId) INNER JOIN ClientManagedCareContracts on CPols.CPolId = ClientManagedCareContracts.CPolid )" & _
                  " LEFT JOIN Providers ON Clients.ProvId = Providers.ProvId)" & _
                  " INNER JOIN InsuranceCompanies as Insr ON Cpols.InsrId = insr.InsrId "
            sql &= "WHERE 1 = 1 AND CareActiveInd = 1 "
        End If

        ' Each choice appends one AND condition to the WHERE clause, and the "All" options append
        ' nothing. The Specific options add an IN list that GenerateInClause builds from the
        ' matching ID collection.
        Select Case SelectedClients
            Case ClientOptions.ActiveClients
                sql &= "AND ClntActiveInd = 1 "
            Case ClientOptions.InactiveClients
                sql &= "AND ClntActiveInd = 0 "
            Case ClientOptions.AllClients

            Case ClientOptions.SpecificClients
                sql &= "AND Clients.ClntId " & GenerateInClause(Me.ColClientID)
        End Select
        Select Case SelectedProviders
            Case ProviderOptions.AllProviders

            Case ProviderOptions.SpecificProviders
                ' Because this tests Providers.ProvId after a LEFT JOIN, a client with no provider
                ' is excluded whenever specific providers are chosen.
                sql &= "AND Providers.ProvId " & GenerateInClause(Me.ColProviderID)
        End Select
        Select Case SelectedInsCompanies
            Case InsCompanyOptions.AllIns

            Case InsCompanyOptions.SpecificIns
                sql &= "AND Insr.InsrId " & GenerateInClause(Me.ColInsuranceCompanyID)
        End Select
        ParentSQLStatement = sql
    End Sub
    Public Overrides Sub GenerateChildSQL()

        Dim sql As String = ""

        ' This query has no WHERE clause, so it returns procedures for every contract. The left
        ' join keeps a procedure whose ProcId has no ProcedureCodes row, with an empty code and
        ' description.
        sql &= "SELECT CareId, ProcCode, ProcDescription FROM ContractProcedures Left Join ProcedureCodes On ContractProcedures.ProcId = ProcedureCodes.ProcId "


        ChildSQLStatement = sql

    End Sub

#End Region

#Region " Subreports Events "

    Private Sub tblNotes_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles tblNotes.BeforePrint
        'If show client notes is checked - which is by default - then show the notes otherwise hide the table
        tblNotes.Visible = ShowClientNotesField
    End Sub

    Private Sub lblProcedures_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblProcedures.BeforePrint
        ' "All procedures included." keeps the plain style. Any other text, such as "Procedures
        ' Included", gets the shaded heading style with a bottom border.
        If lblProcedures.Text.Contains("All") Then
            lblProcedures.BackColor = System.Drawing.Color.Transparent
            lblProcedures.ForeColor = System.Drawing.Color.Black
            lblProcedures.Borders = DevExpress.XtraPrinting.BorderSide.None
            lblProcedures.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Else
            lblProcedures.BackColor = System.Drawing.Color.Gainsboro
            lblProcedures.ForeColor = System.Drawing.Color.SteelBlue
            lblProcedures.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            lblProcedures.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        End If
    End Sub
    Private Sub DetailReport1_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles DetailReport1.BeforePrint
        'If the client hasn't used any then dont even bother to print the table
        If Me.GetCurrentColumnValue("CareVisitsUsed").ToString = "0" Then
            DetailReport1.PrintOnEmptyDataSource = False
        Else
            DetailReport1.PrintOnEmptyDataSource = True
        End If
    End Sub
    Private Sub ManagedCareDetailSubReport_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles ManagedCareDetailSubReport.BeforePrint
        ' If ReportSource is not a ManagedCareDetailSubReport, TryCast gives Nothing and the
        ' subreport is left untouched.
        Dim subReport As ManagedCareDetailSubReport = TryCast(ManagedCareDetailSubReport.ReportSource, ManagedCareDetailSubReport)
        If Not subReport Is Nothing Then
            ' The master row and selection collections are assigned before DataSource and
            ' GetReportData, so the subreport holds the current row and selections when it loads.
            subReport.MasterRow = Me.GetCurrentRow
            subReport.ColClientID = Me.ColClientID
            subReport.ColProviderID = Me.ColProviderID
            subReport.ColInsuranceCompanyID = Me.ColInsuranceCompanyID
            subReport.ColActionsID = Me.ColActionsID
            subReport.DataSource = subReport.ManagedCareUsageDS1
            subReport.GetReportData()
            ' The subreport is hidden when it has no data source or zero CareUsage rows. The CType
            ' assumes DataSource is still a ManagedCareUsageDS after GetReportData.
            If subReport.DataSource Is Nothing OrElse CType(subReport.DataSource, ManagedCareUsageDS).CareUsage.Rows.Count = 0 Then
                subReport.Visible = False
            Else
                subReport.Visible = True
            End If
        End If
    End Sub

#End Region


End Class
