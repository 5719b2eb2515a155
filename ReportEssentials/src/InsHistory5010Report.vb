''' <summary>
''' Builds a SQL Server query that lists 5010 claim history for clients over a date range, covering
''' both electronic and paper claims, and fills in the report's header and page labels.
''' LoadProperties chooses which selection tabs are offered. GenerateParentSQL then reads the
''' selections made there (SelectedClients, ColClientID, DateFrom, DateTo). It joins an
''' electronic-claim select and a paper-claim select with UNION, filters both halves the same way,
''' and stores the text in ParentSQLStatement. The title and date-range labels are filled from the
''' same selection values, and the page label is filled from the print event for each page. Because
''' the four client options repeat the same SELECT and FROM text, any change to columns or joins has
''' to be made in all four branches.
''' </summary>
Public Class InsHistory5010Report
    Inherits Report
    Private printBorder As Boolean
    Private showChildColor As Boolean = True
    Private showParentColor As Boolean = True

    ''' <summary>
    ''' The base constructor runs first, and then InitializeComponent sets up this report's own
    ''' components. The label-writing methods below rely on those components existing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Offers only the tabs whose values GenerateParentSQL reads. The clients tab supplies
    ''' SelectedClients and ColClientID, and the date range group supplies DateFrom and DateTo.
    ''' Providers and users are hidden because neither half of the query filters on them.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        With Me
            .ShowBasicTab = True
            .ShowClientsTab = True
            .ShowGrpReportTitle = True
            .ShowGrpDateRangeSelection = True
            .ShowProvidersTab = False
            .ShowUsersTab = False

        End With
    End Sub

    ''' <summary>
    ''' Copies the inherited ReportTitle into the header label without changing it.
    ''' </summary>
    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub SetDateRangeHeader()
        MyBase.SetDateRangeHeader()
        ' This is set after the base call, so it is the label's text when the method returns,
        ' whatever the base wrote. The dates are shown as their stored text, not in the yyyyMMdd
        ' form used in the SQL filters.
        lblDateRangeHeader.Text = "Date of Service From " & DateFrom & " Through " & DateTo
    End Sub


    ''' <summary>
    ''' Every branch builds one statement of the form: electronic select WHERE ... UNION ( paper
    ''' select WHERE ... ). If SelectedClients matches none of the four cases, SqlStatement stays
    ''' empty and an empty string is stored.
    ''' </summary>
    Public Overrides Sub GenerateParentSQL()
        ' The base runs first. On the Access exit below nothing here assigns ParentSQLStatement,
        ' so it keeps whatever value it had before, including anything the base call set.
        MyBase.GenerateParentSQL()
        Dim BaseSql, SqlStatement As String

        BaseSql = ""
        SqlStatement = ""
        ' The query depends on SQL Server features: two-argument isnull, the dbo schema, nested ON
        ' clauses and CASE. So an Access database gets a message and the method returns before
        ' building anything.
        If Common.DBType = DBTypes.Access Then
            MessageBox.Show("The Claims Manager requires SQL Server to produce 5010 claims.  This report cannot show records from an Access Database.")
            Exit Sub
        End If

        ' All four branches share identical SELECT and FROM text; only the WHERE differs. The
        ' options are ClntActiveInd = 1, ClntActiveInd = 0, no client condition, or a client ID
        ' list. Each WHERE condition appears twice, once per half, and both copies must match.
        Select Case SelectedClients
            Case ClientOptions.AllActiveClients
                ' The electronic half starts from EClaimServiceInfo lines. It climbs through
                ' claim, subscriber, billing, header and functional group to the interchange,
                ' whose DateCreated becomes FiledDate. The subscriber matches either through the
                ' claim's own key or through the dependent's subscriber key. The INNER JOIN to
                ' CtrnChargeDistributions on OTDistID keeps only lines tied to a charge
                ' distribution. The ON clauses stacked after that join close the earlier RIGHT
                ' OUTER JOINs to policies and transactions. Provider takes the signing provider
                ' when ProvIdSignature is set, and otherwise the transaction's ProvId provider.
                BaseSql = "SELECT CCdis.CCDiId, CCdis.CtrnId, " & _
                                "subscriber.OTDestPolID, claims.OTOtherPolID, interchange.DateCreated AS FiledDate, '5010 Elec' AS FilingType, " & _
                                "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.ProcedureCode, services.ServiceAmount, services.ServiceDate, " & _
                                "dbo.InsuranceCompanies.InsrName, " & _
                                "CASE WHEN dbo.ClientTransactions.ProvIdSignature IS NULL " & _
                                "THEN dbo.Providers.ProvFirstName + ' ' + dbo.Providers.ProvLastName ELSE " & _
                                "Providers_1.ProvFirstName + ' ' + Providers_1.ProvLastName END AS Provider,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                                         "FROM dbo.Providers RIGHT OUTER JOIN " & _
                                         "dbo.Providers AS Providers_1 RIGHT OUTER JOIN " & _
                                         "dbo.ClientTransactions ON Providers_1.ProvId = dbo.ClientTransactions.ProvIdSignature ON " & _
                                         "dbo.Providers.ProvId = dbo.ClientTransactions.ProvId LEFT OUTER JOIN " & _
                                         "dbo.Clients ON dbo.ClientTransactions.ClntId = dbo.Clients.ClntId RIGHT OUTER JOIN " & _
                                         "dbo.ClientInsurancePolicies LEFT OUTER JOIN " & _
                                         "dbo.InsuranceCompanies ON dbo.ClientInsurancePolicies.InsrId = dbo.InsuranceCompanies.InsrId RIGHT OUTER JOIN " & _
                                         "dbo.EClaimServiceInfo AS services LEFT OUTER JOIN " & _
                                         "dbo.EClaimDetails AS claims ON claims.Claimskey = services.Claimskey LEFT OUTER JOIN " & _
                                         "dbo.EClaimDependentInfo AS dependents ON claims.DependentKey = dependents.DependentKey LEFT OUTER JOIN " & _
                                         "dbo.EClaimSubscriberInfo AS subscriber ON claims.Subscriberkey = subscriber.Subscriberkey OR " & _
                                         "subscriber.Subscriberkey = dependents.SubscriberKey LEFT OUTER JOIN " & _
                                         "dbo.EClaimBillingInfo AS billing ON billing.Billingkey = subscriber.BillingKey LEFT OUTER JOIN " & _
                                         "dbo.EClaimHeader AS header ON header.Headerkey = billing.Headerkey LEFT OUTER JOIN " & _
                                         "dbo.EClaimFuncGroup AS fgroup ON fgroup.Groupkey = header.Groupkey LEFT OUTER JOIN " & _
                                         "dbo.EClaimInterchange AS interchange ON interchange.Interkey = fgroup.Interkey INNER JOIN " & _
                                         "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                                         "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "

                ' Dates are inserted as yyyyMMdd text built with the invariant culture, an
                ' unseparated form SQL Server reads the same under any language or date-format
                ' setting. Electronic rows are filtered on the service line's ServiceDate. Testing
                ' Clients.ClntActiveInd also drops rows where the client join found nothing,
                ' because a NULL never equals 1.
                SqlStatement = BaseSql + "Where(Clients.ClntActiveInd = 1) And (services.ServiceDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and services.ServiceDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' )"
                ' This is UNION, not UNION ALL, so a row identical in all 14 columns is returned
                ' once. The parenthesis opened here is closed by the final '))' of the paper
                ' WHERE.
                SqlStatement = SqlStatement + "UNION ("
                ' The paper half must list 14 columns in the same order, with compatible types.
                ' Result column names come from the first select, so bx24CPT, ChargeAmount,
                ' CtrnDate and bx31ProvSignature come out as ProcedureCode, ServiceAmount,
                ' ServiceDate and Provider. FiledDate is the header's BatchDate. Header, billing,
                ' service lines and charge distribution are all inner-joined, so only paper lines
                ' with all four present appear.
                SqlStatement = SqlStatement + "SELECT CCdis.CCDiId, CCdis.CtrnId, billing.OTDestPolID, billing.OTOtherPolID, header.BatchDate AS FiledDate, '5010 Paper' AS FilingType, " & _
                                "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.bx24CPT, services.ChargeAmount, dbo.ClientTransactions.CtrnDate, " & _
                                "dbo.InsuranceCompanies.InsrName, billing.bx31ProvSignature,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                                "FROM dbo.Clients RIGHT OUTER JOIN " & _
                                "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId RIGHT OUTER JOIN " & _
                                "dbo.InsuranceCompanies RIGHT OUTER JOIN " & _
                                "dbo.ClientInsurancePolicies ON dbo.InsuranceCompanies.InsrId = dbo.ClientInsurancePolicies.InsrId RIGHT OUTER JOIN " & _
                                "dbo.PaperClaimHeader AS header INNER JOIN " & _
                                "dbo.PaperClaimBilling AS billing ON header.HeaderKey = billing.HeaderKey INNER JOIN " & _
                                "dbo.PaperClaimServiceLines AS services ON services.BillingKey = billing.BillingKey INNER JOIN " & _
                                "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                                "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "
                ' Paper rows are filtered on the transaction's CtrnDate rather than a service-line
                ' date. The closing '))' ends both the date group and the parenthesis opened after
                ' UNION.
                SqlStatement = SqlStatement + "Where(Clients.ClntActiveInd = 1) And (dbo.ClientTransactions.CtrnDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and dbo.ClientTransactions.CtrnDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' ))"

            ' Builds the same text as the active branch; only the client flag tested changes.
            Case ClientOptions.AllInactiveClients
                BaseSql = "SELECT CCdis.CCDiId, CCdis.CtrnId, " & _
                              "subscriber.OTDestPolID, claims.OTOtherPolID, interchange.DateCreated AS FiledDate, '5010 Elec' AS FilingType, " & _
                              "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.ProcedureCode, services.ServiceAmount, services.ServiceDate, " & _
                              "dbo.InsuranceCompanies.InsrName, " & _
                              "CASE WHEN dbo.ClientTransactions.ProvIdSignature IS NULL " & _
                              "THEN dbo.Providers.ProvFirstName + ' ' + dbo.Providers.ProvLastName ELSE " & _
                              "Providers_1.ProvFirstName + ' ' + Providers_1.ProvLastName END AS Provider,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                                       "FROM dbo.Providers RIGHT OUTER JOIN " & _
                                       "dbo.Providers AS Providers_1 RIGHT OUTER JOIN " & _
                                       "dbo.ClientTransactions ON Providers_1.ProvId = dbo.ClientTransactions.ProvIdSignature ON " & _
                                       "dbo.Providers.ProvId = dbo.ClientTransactions.ProvId LEFT OUTER JOIN " & _
                                       "dbo.Clients ON dbo.ClientTransactions.ClntId = dbo.Clients.ClntId RIGHT OUTER JOIN " & _
                                       "dbo.ClientInsurancePolicies LEFT OUTER JOIN " & _
                                       "dbo.InsuranceCompanies ON dbo.ClientInsurancePolicies.InsrId = dbo.InsuranceCompanies.InsrId RIGHT OUTER JOIN " & _
                                       "dbo.EClaimServiceInfo AS services LEFT OUTER JOIN " & _
                                       "dbo.EClaimDetails AS claims ON claims.Claimskey = services.Claimskey LEFT OUTER JOIN " & _
                                       "dbo.EClaimDependentInfo AS dependents ON claims.DependentKey = dependents.DependentKey LEFT OUTER JOIN " & _
                                       "dbo.EClaimSubscriberInfo AS subscriber ON claims.Subscriberkey = subscriber.Subscriberkey OR " & _
                                       "subscriber.Subscriberkey = dependents.SubscriberKey LEFT OUTER JOIN " & _
                                       "dbo.EClaimBillingInfo AS billing ON billing.Billingkey = subscriber.BillingKey LEFT OUTER JOIN " & _
                                       "dbo.EClaimHeader AS header ON header.Headerkey = billing.Headerkey LEFT OUTER JOIN " & _
                                       "dbo.EClaimFuncGroup AS fgroup ON fgroup.Groupkey = header.Groupkey LEFT OUTER JOIN " & _
                                       "dbo.EClaimInterchange AS interchange ON interchange.Interkey = fgroup.Interkey INNER JOIN " & _
                                       "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                                       "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "

                ' This keeps only clients whose ClntActiveInd is 0. The paper WHERE below tests
                ' the same flag, so both halves return the same set of clients.
                SqlStatement = BaseSql + "Where(Clients.ClntActiveInd = 0) And (services.ServiceDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and services.ServiceDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' )"
                SqlStatement = SqlStatement + "UNION ("
                SqlStatement = SqlStatement + "SELECT CCdis.CCDiId, CCdis.CtrnId, billing.OTDestPolID, billing.OTOtherPolID, header.BatchDate AS FiledDate, '5010 Paper' AS FilingType, " & _
                               "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.bx24CPT, services.ChargeAmount, dbo.ClientTransactions.CtrnDate, " & _
                               "dbo.InsuranceCompanies.InsrName, billing.bx31ProvSignature,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                               "FROM dbo.Clients RIGHT OUTER JOIN " & _
                               "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId RIGHT OUTER JOIN " & _
                               "dbo.InsuranceCompanies RIGHT OUTER JOIN " & _
                               "dbo.ClientInsurancePolicies ON dbo.InsuranceCompanies.InsrId = dbo.ClientInsurancePolicies.InsrId RIGHT OUTER JOIN " & _
                               "dbo.PaperClaimHeader AS header INNER JOIN " & _
                               "dbo.PaperClaimBilling AS billing ON header.HeaderKey = billing.HeaderKey INNER JOIN " & _
                               "dbo.PaperClaimServiceLines AS services ON services.BillingKey = billing.BillingKey INNER JOIN " & _
                               "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                               "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "
                SqlStatement = SqlStatement + "Where(Clients.ClntActiveInd = 0) And (dbo.ClientTransactions.CtrnDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and dbo.ClientTransactions.CtrnDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' ))"

            ' Builds the same join text, but neither half gets a client condition.
            Case ClientOptions.AllClients
                BaseSql = "SELECT CCdis.CCDiId, CCdis.CtrnId, " & _
                               "subscriber.OTDestPolID, claims.OTOtherPolID, interchange.DateCreated AS FiledDate, '5010 Elec' AS FilingType, " & _
                               "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.ProcedureCode, services.ServiceAmount, services.ServiceDate, " & _
                               "dbo.InsuranceCompanies.InsrName, " & _
                               "CASE WHEN dbo.ClientTransactions.ProvIdSignature IS NULL " & _
                               "THEN dbo.Providers.ProvFirstName + ' ' + dbo.Providers.ProvLastName ELSE " & _
                               "Providers_1.ProvFirstName + ' ' + Providers_1.ProvLastName END AS Provider,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                                        "FROM dbo.Providers RIGHT OUTER JOIN " & _
                                        "dbo.Providers AS Providers_1 RIGHT OUTER JOIN " & _
                                        "dbo.ClientTransactions ON Providers_1.ProvId = dbo.ClientTransactions.ProvIdSignature ON " & _
                                        "dbo.Providers.ProvId = dbo.ClientTransactions.ProvId LEFT OUTER JOIN " & _
                                        "dbo.Clients ON dbo.ClientTransactions.ClntId = dbo.Clients.ClntId RIGHT OUTER JOIN " & _
                                        "dbo.ClientInsurancePolicies LEFT OUTER JOIN " & _
                                        "dbo.InsuranceCompanies ON dbo.ClientInsurancePolicies.InsrId = dbo.InsuranceCompanies.InsrId RIGHT OUTER JOIN " & _
                                        "dbo.EClaimServiceInfo AS services LEFT OUTER JOIN " & _
                                        "dbo.EClaimDetails AS claims ON claims.Claimskey = services.Claimskey LEFT OUTER JOIN " & _
                                        "dbo.EClaimDependentInfo AS dependents ON claims.DependentKey = dependents.DependentKey LEFT OUTER JOIN " & _
                                        "dbo.EClaimSubscriberInfo AS subscriber ON claims.Subscriberkey = subscriber.Subscriberkey OR " & _
                                        "subscriber.Subscriberkey = dependents.SubscriberKey LEFT OUTER JOIN " & _
                                        "dbo.EClaimBillingInfo AS billing ON billing.Billingkey = subscriber.BillingKey LEFT OUTER JOIN " & _
                                        "dbo.EClaimHeader AS header ON header.Headerkey = billing.Headerkey LEFT OUTER JOIN " & _
                                        "dbo.EClaimFuncGroup AS fgroup ON fgroup.Groupkey = header.Groupkey LEFT OUTER JOIN " & _
                                        "dbo.EClaimInterchange AS interchange ON interchange.Interkey = fgroup.Interkey INNER JOIN " & _
                                        "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                                        "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "

                ' With no client test, rows whose client join found nothing are kept. Their
                ' clntName is a single space, because isnull turns both missing names into ''
                ' around the ' ' separator.
                SqlStatement = BaseSql + "WHERE (services.ServiceDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and services.ServiceDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' )"
                SqlStatement = SqlStatement + "UNION ("
                SqlStatement = SqlStatement + "SELECT CCdis.CCDiId, CCdis.CtrnId, billing.OTDestPolID, billing.OTOtherPolID, header.BatchDate AS FiledDate, '5010 Paper' AS FilingType, " & _
                               "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.bx24CPT, services.ChargeAmount, dbo.ClientTransactions.CtrnDate, " & _
                               "dbo.InsuranceCompanies.InsrName, billing.bx31ProvSignature,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                               "FROM dbo.Clients RIGHT OUTER JOIN " & _
                               "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId RIGHT OUTER JOIN " & _
                               "dbo.InsuranceCompanies RIGHT OUTER JOIN " & _
                               "dbo.ClientInsurancePolicies ON dbo.InsuranceCompanies.InsrId = dbo.ClientInsurancePolicies.InsrId RIGHT OUTER JOIN " & _
                               "dbo.PaperClaimHeader AS header INNER JOIN " & _
                               "dbo.PaperClaimBilling AS billing ON header.HeaderKey = billing.HeaderKey INNER JOIN " & _
                               "dbo.PaperClaimServiceLines AS services ON services.BillingKey = billing.BillingKey INNER JOIN " & _
                               "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                               "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "

                ' Only the date test is applied, so paper rows with no matching client also stay
                ' in the result.
                SqlStatement = SqlStatement + "WHERE (dbo.ClientTransactions.CtrnDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and dbo.ClientTransactions.CtrnDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' ))"

            ' Builds the same join text, filtered to the IDs collected in ColClientID.
            Case ClientOptions.AllSelectedClients
                BaseSql = "SELECT CCdis.CCDiId, CCdis.CtrnId, " & _
                             "subscriber.OTDestPolID, claims.OTOtherPolID, interchange.DateCreated AS FiledDate, '5010 Elec' AS FilingType, " & _
                             "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.ProcedureCode, services.ServiceAmount, services.ServiceDate, " & _
                             "dbo.InsuranceCompanies.InsrName, " & _
                             "CASE WHEN dbo.ClientTransactions.ProvIdSignature IS NULL " & _
                             "THEN dbo.Providers.ProvFirstName + ' ' + dbo.Providers.ProvLastName ELSE " & _
                             "Providers_1.ProvFirstName + ' ' + Providers_1.ProvLastName END AS Provider,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                                       "FROM dbo.Providers RIGHT OUTER JOIN " & _
                                       "dbo.Providers AS Providers_1 RIGHT OUTER JOIN " & _
                                       "dbo.ClientTransactions ON Providers_1.ProvId = dbo.ClientTransactions.ProvIdSignature ON " & _
                                       "dbo.Providers.ProvId = dbo.ClientTransactions.ProvId LEFT OUTER JOIN " & _
                                       "dbo.Clients ON dbo.ClientTransactions.ClntId = dbo.Clients.ClntId RIGHT OUTER JOIN " & _
                                       "dbo.ClientInsurancePolicies LEFT OUTER JOIN " & _
                                       "dbo.InsuranceCompanies ON dbo.ClientInsurancePolicies.InsrId = dbo.InsuranceCompanies.InsrId RIGHT OUTER JOIN " & _
                                       "dbo.EClaimServiceInfo AS services LEFT OUTER JOIN " & _
                                       "dbo.EClaimDetails AS claims ON claims.Claimskey = services.Claimskey LEFT OUTER JOIN " & _
                                       "dbo.EClaimDependentInfo AS dependents ON claims.DependentKey = dependents.DependentKey LEFT OUTER JOIN " & _
                                       "dbo.EClaimSubscriberInfo AS subscriber ON claims.Subscriberkey = subscriber.Subscriberkey OR " & _
                                       "subscriber.Subscriberkey = dependents.SubscriberKey LEFT OUTER JOIN " & _
                                       "dbo.EClaimBillingInfo AS billing ON billing.Billingkey = subscriber.BillingKey LEFT OUTER JOIN " & _
                                       "dbo.EClaimHeader AS header ON header.Headerkey = billing.Headerkey LEFT OUTER JOIN " & _
                                       "dbo.EClaimFuncGroup AS fgroup ON fgroup.Groupkey = header.Groupkey LEFT OUTER JOIN " & _
                                       "dbo.EClaimInterchange AS interchange ON interchange.Interkey = fgroup.Interkey INNER JOIN " & _
                                       "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                                       "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "

                ' GenerateInClause's text is placed straight after 'Clients.ClntId ', so it has to
                ' start with the comparison itself, such as an IN list. The electronic half is
                ' filtered on ServiceDate as in the other branches.
                SqlStatement = BaseSql + "Where(Clients.ClntId " + GenerateInClause(ColClientID) + ") And (services.ServiceDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and services.ServiceDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' )"
                SqlStatement = SqlStatement + "UNION ("
                SqlStatement = SqlStatement + "SELECT CCdis.CCDiId, CCdis.CtrnId, billing.OTDestPolID, billing.OTOtherPolID, header.BatchDate AS FiledDate, '5010 Paper' AS FilingType, " & _
                                "isnull(dbo.Clients.ClntFirstName,'') + ' ' + isnull(dbo.Clients.ClntLastName,'') as clntName, services.bx24CPT, services.ChargeAmount, dbo.ClientTransactions.CtrnDate, " & _
                                "dbo.InsuranceCompanies.InsrName, billing.bx31ProvSignature,dbo.Clients.ClntFirstName,dbo.Clients.ClntLastName " & _
                                "FROM dbo.Clients RIGHT OUTER JOIN " & _
                                "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId RIGHT OUTER JOIN " & _
                                "dbo.InsuranceCompanies RIGHT OUTER JOIN " & _
                                "dbo.ClientInsurancePolicies ON dbo.InsuranceCompanies.InsrId = dbo.ClientInsurancePolicies.InsrId RIGHT OUTER JOIN " & _
                                "dbo.PaperClaimHeader AS header INNER JOIN " & _
                                "dbo.PaperClaimBilling AS billing ON header.HeaderKey = billing.HeaderKey INNER JOIN " & _
                                "dbo.PaperClaimServiceLines AS services ON services.BillingKey = billing.BillingKey INNER JOIN " & _
                                "dbo.CtrnChargeDistributions AS CCdis ON services.OTDistID = CCdis.CCDiId ON dbo.ClientInsurancePolicies.CPolId = CCdis.CPolId ON " & _
                                "dbo.ClientTransactions.CtrnId = CCdis.CtrnId "

                ' GenerateInClause is called a second time with the same ColClientID, so the paper
                ' half filters on the same IDs. Its date test is on CtrnDate.
                SqlStatement = SqlStatement + "Where(Clients.ClntId " + GenerateInClause(ColClientID) + ") And (dbo.ClientTransactions.CtrnDate >= '" + CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' and dbo.ClientTransactions.CtrnDate <= '" + CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + "' ))"

        End Select
        ' This runs on every path except the Access exit. When no case matched, it stores the
        ' empty string.
        ParentSQLStatement = SqlStatement
    End Sub

    ''' <summary>
    ''' This empty override does not call the base version, so this report builds no child query.
    ''' </summary>
    Public Overrides Sub GenerateChildSQL()

    End Sub

    ''' <summary>
    ''' PrintOnPage fires as each page prints, and PageIndex is zero-based. For example, the second
    ''' of five pages has index 1, so PageNum becomes 2 and the label reads 'Page 2 of 5'.
    ''' </summary>
    Private Sub lblPageNum_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles lblPageNum.PrintOnPage
        Dim PageNum, PageCnt As Integer
        PageNum = e.PageIndex + 1
        PageCnt = e.PageCount
        lblPageNum.Text = "Page " + PageNum.ToString + " of " + PageCnt.ToString
    End Sub
End Class
