Public Class GatewayEDIInsuranceListReport

    ''' <summary>
    ''' Constructor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Initialize Report Properties (Title, Bullet etc..)
    ''' </summary>
    ''' <remarks>This is required to set the report title from the TitleFromDB 
    ''' parameter or any property that is used in the Title of the report</remarks>
    Public Overrides Sub LoadProperties()
        With Me
            'Display the Basic Tab in the report parameters if it is set to true
            .ShowBasicTab = True

            ' Reports whose internal name contains "electronic" are fixed to electronic-billing
            ' companies, so the company picker is not offered for them.
            If Not ReportInternalName.ToLower.Contains("electronic") Then
                'Display the Insurance Company Tab in the report parameters if it is set to true
                .ShowInsuranceCompanyTab = True
            End If

            .ShowGrpReportTitle = True

        End With

    End Sub
    ''' <summary>
    ''' Set the Report Title
    ''' </summary>
    ''' <remarks>Do not forget to set lblTitle's text property</remarks>
    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    ''' <summary>
    ''' Generate Parent SQL Statement
    ''' </summary>
    ''' <remarks>This is required if the report does not use the created dataset</remarks>
    Public Overrides Sub GenerateParentSQL()
        MyBase.GenerateParentSQL()

        Dim sSQL As String = ""

        If Common.DBType = DBTypes.Access Then
            ' Aliases must match the field names bound in the report layout (Name, Full Address,
            ' City, State, Zip, Phone Number); renaming one leaves its column blank.
            sSQL &= "SELECT "
            sSQL &= "insrId AS [Insurance Company ID],"
            sSQL &= "insrName AS [Name],"
            ' Address two is added on its own line only when it has text, so single-line addresses
            ' get no trailing blank line.
            sSQL &= "insrAddressOne & IIF(Len(insrAddressTwo)>0, CHR(13) & insrAddressTwo, '')  AS [Full Address],"
            sSQL &= "insrAddressOne AS [Address One],"
            sSQL &= "insrAddressTwo AS [Address Two],"
            sSQL &= "insrCity AS [City],"
            sSQL &= "insrState AS [State],"
            sSQL &= "insrZipCode AS [Zip],"
            sSQL &= "insrPhone AS [Phone Number]"
            sSQL &= "FROM "
            sSQL &= "InsuranceCompanies "

            ' The electronic filter takes precedence, and any company selection is ignored here.
            If ReportInternalName.ToLower.Contains("electronic") Then
                sSQL &= "WHERE InsuranceCompanies.InsrElectronicBillingInd = 1 "
            Else
                Select Case SelectedInsCompanies
                    ' All adds no WHERE clause, so every company is listed.
                    Case InsCompanyOptions.All
                    Case InsCompanyOptions.Individual
                        sSQL &= "WHERE InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
                End Select
            End If

            sSQL &= "ORDER BY insrName"
        Else
            sSQL &= "SELECT "
            sSQL &= "insrId AS [Insurance Company ID],"
            sSQL &= "insrName AS [Name],"
            ' Same Full Address rule as the Access branch, written with SQL Server's + and CASE.
            sSQL &= "insrAddressOne + (CASE WHEN Len(insrAddressTwo)>0 THEN CHAR(13) + insrAddressTwo ELSE ''END)  AS [Full Address],"
            sSQL &= "insrAddressOne AS [Address One],"
            sSQL &= "insrAddressTwo AS [Address Two],"
            sSQL &= "insrCity AS [City],"
            sSQL &= "insrState AS [State],"
            sSQL &= "insrZipCode AS [Zip],"
            sSQL &= "insrPhone AS [Phone Number]"
            sSQL &= "FROM "
            sSQL &= "InsuranceCompanies "

            If ReportInternalName.ToLower.Contains("electronic") Then
                sSQL &= "WHERE InsuranceCompanies.InsrElectronicBillingInd = 1 "
            Else
                Select Case SelectedInsCompanies
                    Case InsCompanyOptions.All
                    Case InsCompanyOptions.Individual
                        sSQL &= "WHERE InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
                End Select
            End If

            sSQL &= "ORDER BY insrName"
        End If

        ParentSQLStatement = sSQL

    End Sub


End Class
