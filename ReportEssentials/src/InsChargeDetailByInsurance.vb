' Builds and stores the SQL for an insurance charge detail report, and sets up the title, the date
' header and the selection tabs that the SQL reads. GenerateParentSQL runs the base version first
' and then replaces ParentSQLStatement with a query written in one of two dialects, chosen by
' Common.DBType. ReportInternalName steers the query in three ways: whether it contains "primary"
' picks the policy type and the filed-date column, and its first match among "client", "provider"
' and "insurance" picks the sort order. Each user choice (date range, filed state, clients,
' providers, insurance companies and actions) adds one more WHERE condition.
Partial Public Class InsChargeDetailByInsurance
    Inherits Report

    ''' <summary>
    ''' The SQL reads the date range, the filed/unfiled choice and the client, provider, insurance
    ''' company and action selections, so each of those is offered.
    ''' </summary>
    Public Overrides Sub LoadProperties()
        ShowBasicTab = True
        ShowGrpReportTitle = True
        ShowGrpDateRangeSelection = True
        ShowAdvancedTab = True
        ShowChargeDateFiledOptions = True
        ShowClientsTab = True
        ShowProvidersTab = True
        ShowInsuranceCompanyTab = True
        ShowActionsTab = True
    End Sub

    Public Overrides Sub SetReportTitle()
        lblTitle.Text = ReportTitle
    End Sub

    Public Overrides Sub SetDateRangeHeader()
        ' DateFrom and DateTo go into the header as they stand, while the SQL parses them with
        ' CDate and formats them per dialect, so the header text and the query's date text can
        ' differ in form.
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    Public Overrides Sub GenerateParentSQL()
        ' The base call comes first because ParentSQLStatement is overwritten at the end of this
        ' method, so anything the base stored there is replaced.
        MyBase.GenerateParentSQL()



        Dim sReturn As String = ""

        ' The two branches build the same query and must be kept in step. The Access one uses & to
        ' join strings, IIF and #-delimited dates, and the other uses +, CASE and quoted yyyyMMdd
        ' dates.
        If Common.DBType = DBTypes.Access Then
            sReturn &= "SELECT Clients.ClntId, ClntLastName & ', ' & ClntFirstName AS ClntName, ClntNotes, "
            sReturn &= "InsuranceCompanies.InsrId, Insrname, InsrPhone, "
            sReturn &= "ProvLastName & ', ' & ProvFirstName AS ProvName, tranName, "
            sReturn &= "ClientTransactions.Ctrnid, ClientTransactions.CtrnDate AS CtrnDateCharge, ClientTransactions.CtrnNotes, "
            ' Any internal name without "primary", in any letter case, falls to the
            ' secondary-policy column, so the report has only these two modes.
            If ReportInternalName.ToLower.Contains("primary") Then
                sReturn &= "ClientTransactions.CtrnInsrFiledPrimeDate as CtrnInsFiledDate, "
            Else
                sReturn &= "ClientTransactions.CtrnInsrFiled2ndDate as CtrnInsFiledDate, "
            End If
            sReturn &= "ClientTransactions.CtrnAmount AS CtrnProvFee, "
            ' A null fee adjustment becomes 0, so the subtractions below still give a number for
            ' charges with no adjustment.
            sReturn &= "IIF(CtrnFeeAdjustment IS NULL, 0, CtrnFeeAdjustment) as CtrnFeeAdj, "
            ' This refers to the aliases CtrnProvFee and CtrnFeeAdj defined earlier in this same
            ' select list, while the other branch spells the expressions out in full. For example,
            ' an amount of 100 with an adjustment of -20 gives an allowed fee of 100 - 20 = 80.
            sReturn &= "CtrnProvFee -  Abs(CtrnFeeAdj)as CtrnAllowedFee, "
            ' The negated difference between the allowed fee and this distribution's share. With
            ' an allowed fee of 80, a net due of 50 and an adjustment of -10, the insurance share
            ' is 50 + 10 = 60, so this is (80 - 60) * -1 = -20.
            sReturn &= "(CtrnAllowedFee - (CcdiNetDue + Abs(CcdiAdjustment))) *- 1 As CcdiOtherDistrib, "
            sReturn &= "CcdiNetDue + Abs(CcdiAdjustment) As CcdiInsrDistrib, "
            sReturn &= "CcdiAdjustment as CCdiAdj, "
            sReturn &= "CcdiNetDue as CcdiResponsibleFor, "

            ' The amount paid is flipped in sign, so a payment of 30 shows as -30.
            sReturn &= "CcdiAmountPaid * -1 As CcdiPaid, "
            sReturn &= "CcdiAmountDue as CCdiAmtDue "

            ' Policies, providers and insurers are left-joined. However, the CPolType test below
            ' compares a policy column in the WHERE clause, so distributions with no matching
            ' policy still drop out.
            sReturn &= "FROM ((((((CtrnChargeDistributions LEFT JOIN ClientInsurancePolicies ON " & _
                "CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) " & _
                "INNER JOIN ClientTransactions ON ClientTransactions.CtrnID=CtrnChargeDistributions.CtrnID) " & _
                "INNER JOIN Clients ON Clients.ClntID =ClientTransactions.ClntID) " & _
                "LEFT JOIN Providers ON ClientTransactions.ProvId = Providers.ProvId) " & _
                "LEFT JOIN InsuranceCompanies ON InsuranceCompanies.InsrId=ClientInsurancePolicies.InsrId) " & _
                "INNER JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId) "
            ' Only distribution rows of type 1 are kept.
            sReturn &= "WHERE CCDiType=1 "


            ' The policy type follows the same "primary" test as the filed-date column above, so
            ' both always refer to the same policy level.
            If ReportInternalName.ToLower.Contains("primary") Then
                sReturn &= "and CPolType='P' "
            Else
                sReturn &= "and CPolType='S' "
            End If

            ' The dates are written month-first, as JET reads # dates. Both bounds are inclusive.
            sReturn &= "AND  ClientTransactions.CtrnDate >= #" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and ClientTransactions.CtrnDate <= #" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# "

            ' "filed" keeps charges whose filed date for this policy level is set, and "unfiled"
            ' keeps those where it is null. Any other value adds no condition, so both kinds
            ' appear.
            Select Case ChargesToInclude.ToLower
                Case "filed"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sReturn &= "AND CtrnInsrFiledPrimeDate IS NOT NULL "
                    Else
                        sReturn &= "AND CtrnInsrFiled2ndDate IS NOT NULL "
                    End If
                Case "unfiled"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sReturn &= "AND CtrnInsrFiledPrimeDate IS NULL "
                    Else
                        sReturn &= "AND CtrnInsrFiled2ndDate IS NULL "
                    End If

            End Select

            ' Distributions with a net due of zero or less are left out.
            sReturn &= "And CcdiNetDue > 0 "
            sReturn &= "AND ClientTransactions.CtrnStatus <> 'S' "
            sReturn &= "and TransactionCodes.TranType & '' = 'C' "


            ' Only transaction codes flagged to print charges, and not in status 'S', take part.
            sReturn &= "and TransactionCodes.TranPrintChargesInd = 1 "

            ' ActiveClients keeps active clients and All_Inclusive_Inactive keeps only inactive
            ' ones. Only appends GenerateInClause's text straight after the column name, so that
            ' text must form the whole condition.
            Select Case SelectedClients
                Case ClientOptions.ActiveClients
                    sReturn &= "AND ClntActiveInd = 1 "
                Case ClientOptions.All_Inclusive_Inactive
                    sReturn &= "AND ClntActiveInd = 0 "
                Case ClientOptions.All_Inclusive
                    ' nothing needed here
                Case ClientOptions.Only
                    sReturn &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            ' With Only, providers are filtered through the left join, so charges without a
            ' provider are left out. With All_Inclusive they are kept.
            Select Case SelectedProviders
                Case ProviderOptions.All_Inclusive
                    ' nothing needed here
                Case ProviderOptions.Only
                    sReturn &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select

            ' With Only, the insurer filter likewise excludes rows with no matching insurance
            ' company.
            Select Case SelectedInsCompanies
                Case InsCompanyOptions.All_Inclusive
                    ' nothing needed here
                Case InsCompanyOptions.Only
                    sReturn &= "AND InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

            Select Case SelectedActions
                Case ActionOptions.All_Inclusive
                    ' nothing needed here
                Case ActionOptions.Only
                    sReturn &= "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)
            End Select

            ' The tests run in this order, so a name containing both "client" and "insurance"
            ' sorts by client. A name containing none of the three words leaves the query without
            ' an ORDER BY. The final client, date and id keys make ties come out in a fixed order.
            If ReportInternalName.ToLower.Contains("client") Then
                sReturn &= "ORDER BY ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("provider") Then
                sReturn &= "ORDER BY ProvLastName, ProvFirstName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("insurance") Then
                sReturn &= "ORDER BY InsrName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"

            End If
        Else

            ' Here the allowed fee and the other distribution repeat the full CtrnAmount and CASE
            ' expressions instead of using the aliases, so a change to the fee formula must be
            ' made in all three places.
            sReturn &= "SELECT Clients.ClntId, ClntLastName + ', ' + ClntFirstName AS ClntName, ClntNotes, "
            sReturn &= "InsuranceCompanies.InsrId, Insrname, InsrPhone, "
            sReturn &= "ProvLastName + ', ' + ProvFirstName AS ProvName, tranName, "
            sReturn &= "ClientTransactions.Ctrnid, ClientTransactions.CtrnDate AS CtrnDateCharge, ClientTransactions.CtrnNotes, "
            If ReportInternalName.ToLower.Contains("primary") Then
                sReturn &= "ClientTransactions.CtrnInsrFiledPrimeDate as CtrnInsFiledDate, "
            Else
                sReturn &= "ClientTransactions.CtrnInsrFiled2ndDate as CtrnInsFiledDate, "
            End If
            sReturn &= "ClientTransactions.CtrnAmount AS CtrnProvFee, "
            ' CASE takes the place of IIF to turn a null adjustment into 0.
            sReturn &= "(CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END) as CtrnFeeAdj, "
            sReturn &= "ClientTransactions.CtrnAmount -  Abs((CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END))as CtrnAllowedFee, "
            sReturn &= "(ClientTransactions.CtrnAmount -  Abs((CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END)) - (CcdiNetDue + Abs(CcdiAdjustment))) *- 1 As CcdiOtherDistrib, "
            sReturn &= "CcdiNetDue + Abs(CcdiAdjustment) As CcdiInsrDistrib, "
            sReturn &= "CcdiAdjustment as CCdiAdj, "
            sReturn &= "CcdiNetDue as CcdiResponsibleFor, "
            sReturn &= "CcdiAmountPaid * -1 As CcdiPaid, "
            sReturn &= "CcdiAmountDue as CCdiAmtDue "

            sReturn &= "FROM ((((((CtrnChargeDistributions LEFT JOIN ClientInsurancePolicies ON " & _
                "CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) " & _
                "INNER JOIN ClientTransactions ON ClientTransactions.CtrnID=CtrnChargeDistributions.CtrnID) " & _
                "INNER JOIN Clients ON Clients.ClntID =ClientTransactions.ClntID) " & _
                "LEFT JOIN Providers ON ClientTransactions.ProvId = Providers.ProvId) " & _
                "LEFT JOIN InsuranceCompanies ON InsuranceCompanies.InsrId=ClientInsurancePolicies.InsrId) " & _
                "INNER JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId) "
            sReturn &= "WHERE CCDiType=1 "


            If ReportInternalName.ToLower.Contains("primary") Then
                sReturn &= "and CPolType='P' "
            Else
                sReturn &= "and CPolType='S' "
            End If

            ' yyyyMMdd reads the same whatever the server's date format.
            sReturn &= "AND  ClientTransactions.CtrnDate >= '" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' and ClientTransactions.CtrnDate <= '" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' "

            ' The filed and unfiled choices behave the same as in the Access branch above.
            Select Case ChargesToInclude.ToLower
                Case "filed"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sReturn &= "AND CtrnInsrFiledPrimeDate IS NOT NULL "
                    Else
                        sReturn &= "AND CtrnInsrFiled2ndDate IS NOT NULL "
                    End If
                Case "unfiled"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sReturn &= "AND CtrnInsrFiledPrimeDate IS NULL "
                    Else
                        sReturn &= "AND CtrnInsrFiled2ndDate IS NULL "
                    End If

            End Select

            sReturn &= "And CcdiNetDue > 0 "
            sReturn &= "AND ClientTransactions.CtrnStatus <> 'S' "
            sReturn &= "and TransactionCodes.TranType + '' = 'C' "


            sReturn &= "and TransactionCodes.TranPrintChargesInd = 1 "

            ' The client, provider, insurer and action filters match the Access branch case for
            ' case.
            Select Case SelectedClients
                Case ClientOptions.ActiveClients
                    sReturn &= "AND ClntActiveInd = 1 "
                Case ClientOptions.All_Inclusive_Inactive
                    sReturn &= "AND ClntActiveInd = 0 "
                Case ClientOptions.All_Inclusive
                    ' nothing needed here
                Case ClientOptions.Only
                    sReturn &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select

            Select Case SelectedProviders
                Case ProviderOptions.All_Inclusive
                    ' nothing needed here
                Case ProviderOptions.Only
                    sReturn &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select

            Select Case SelectedInsCompanies
                Case InsCompanyOptions.All_Inclusive
                    ' nothing needed here
                Case InsCompanyOptions.Only
                    sReturn &= "AND InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

            Select Case SelectedActions
                Case ActionOptions.All_Inclusive
                    ' nothing needed here
                Case ActionOptions.Only
                    sReturn &= "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)
            End Select

            ' The sort choice follows the same first-match order as in the Access branch.
            If ReportInternalName.ToLower.Contains("client") Then
                sReturn &= "ORDER BY ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("provider") Then
                sReturn &= "ORDER BY ProvLastName, ProvFirstName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("insurance") Then
                sReturn &= "ORDER BY InsrName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"

            End If

        End If


        ' Only the query of the chosen dialect is stored. It is not run here.
        ParentSQLStatement = sReturn

    End Sub
End Class
