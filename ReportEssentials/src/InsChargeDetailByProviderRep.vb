' Builds the row query for an insurance charge detail report and stores it in ParentSQLStatement.
' The query is written in one of two SQL dialects, chosen by Common.DBType. The report's internal
' name decides three things: whether the primary or secondary policy is used, which filed-date
' column is read, and how the rows are sorted. The date range, the filed/unfiled choice and the
' client, provider, insurance company and action selections each become WHERE conditions. The
' title and date-range setters copy the current property values into their labels.
Imports DevExpress.XtraReports.UI

Partial Public Class InsChargeDetailByProviderRep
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
        ' DateFrom and DateTo are joined in exactly as they are held, while the SQL below
        ' reformats them through CDate.
        lblDateRangeHeader.Text = "From " & DateFrom & " Through " & DateTo
    End Sub

    ''' <summary>
    ''' Both branches produce the same columns, joins, filters and sort order. They differ only in
    ''' concatenation syntax, null handling and the form of the date literals. A change to one
    ''' branch therefore needs the same change in the other.
    ''' </summary>
    Public Overrides Sub GenerateParentSQL()
        MyBase.GenerateParentSQL()
        Dim sql As String = ""

        ' Access gets &, IIF and #date# literals. Every other DBType value falls to the Else
        ' branch.
        If Common.DBType = DBTypes.Access Then
            sql &= "SELECT Clients.ClntId, ClntLastName & ', ' & ClntFirstName AS ClntName, ClntNotes, "
            sql &= "InsuranceCompanies.InsrId, Insrname, InsrPhone, "
            sql &= "ProvLastName & ', ' & ProvFirstName AS ProvName, tranName, "
            sql &= "ClientTransactions.Ctrnid, ClientTransactions.CtrnDate AS CtrnDateCharge, ClientTransactions.CtrnNotes, "
            ' The check is a case-insensitive substring test. Any internal name without "primary"
            ' reads the secondary filed date, including names that mention neither primary nor
            ' secondary.
            If ReportInternalName.ToLower.Contains("primary") Then
                sql &= "ClientTransactions.CtrnInsrFiledPrimeDate as CtrnInsFiledDate, "
            Else
                sql &= "ClientTransactions.CtrnInsrFiled2ndDate as CtrnInsFiledDate, "
            End If

            sql &= "ClientTransactions.CtrnAmount AS CtrnProvFee, "
            ' A null fee adjustment is turned into 0 so that the arithmetic below does not yield
            ' null for charges with no adjustment.
            sql &= "IIF(CtrnFeeAdjustment IS NULL, 0, CtrnFeeAdjustment) as CtrnFeeAdj, "
            ' Access lets this expression reuse the aliases CtrnProvFee and CtrnFeeAdj from
            ' earlier in the same SELECT. Because of Abs, the sign of the adjustment does not
            ' matter. For example, an amount of 100 with an adjustment of -20 or +20 gives 80, and
            ' a null adjustment gives 100.
            sql &= "CtrnProvFee -  Abs(CtrnFeeAdj)as CtrnAllowedFee, "
            ' This is the negated gap between the allowed fee and the insurer's share. For
            ' example, with an allowed fee of 80, a net due of 50 and an adjustment of -10, the
            ' insurer's share is 50 + 10 = 60, so this gives (80 - 60) * -1 = -20.
            sql &= "(CtrnAllowedFee - (CcdiNetDue + Abs(CcdiAdjustment))) *- 1 As CcdiOtherDistrib, "
            sql &= "CcdiNetDue + Abs(CcdiAdjustment) As CcdiInsrDistrib,"
            sql &= "CcdiAdjustment as CCdiAdj, "
            sql &= "CcdiNetDue as CcdiResponsibleFor, "
            ' The paid amount is negated, the same way as CcdiOtherDistrib.
            sql &= "CcdiAmountPaid * -1 As CcdiPaid, "
            sql &= "CcdiAmountDue as CCdiAmtDue "
            ' Access needs each join after the first wrapped in parentheses, so six opening
            ' brackets match the six joins below.
            sql &= "FROM ((((((CtrnChargeDistributions "
            sql &= "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) "
            sql &= "INNER JOIN ClientTransactions ON ClientTransactions.CtrnID=CtrnChargeDistributions.CtrnID) "
            sql &= "INNER JOIN Clients ON Clients.ClntID =ClientTransactions.ClntID) "
            sql &= "LEFT JOIN Providers ON ClientTransactions.ProvId = Providers.ProvId) "
            sql &= "LEFT JOIN InsuranceCompanies ON InsuranceCompanies.InsrId=ClientInsurancePolicies.InsrId) "
            sql &= "INNER JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId) "

            sql &= "WHERE CCDiType=1 "
            If ReportInternalName.ToLower.Contains("primary") Then
                sql &= "and CPolType='P' "
            Else
                sql &= "and CPolType='S' "
            End If
            ' Both ends of the range are inclusive. Each date is written as MM/dd/yyyy with the
            ' invariant culture so the # literal reads the same on any machine locale.
            sql &= "AND  ClientTransactions.CtrnDate >= #" & CDate(DateFrom).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# and ClientTransactions.CtrnDate <= #" & CDate(DateTo).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "# "

            Select Case ChargesToInclude.ToLower
                Case "filed"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sql &= "AND CtrnInsrFiledPrimeDate IS NOT NULL "
                    Else
                        sql &= "AND CtrnInsrFiled2ndDate IS NOT NULL "
                    End If
                Case "unfiled"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sql &= "AND CtrnInsrFiledPrimeDate IS NULL "
                    Else
                        sql &= "AND CtrnInsrFiled2ndDate IS NULL "
                    End If
            End Select
            ' Charges are kept only when their net due is positive, their status is not 'S', their
            ' code is type 'C' and the code's print-charges flag is 1.
            sql &= "And CcdiNetDue >0 "
            sql &= "AND ClientTransactions.CtrnStatus <> 'S' "
            sql &= "and TransactionCodes.TranType & '' = 'C' "
            sql &= "and TransactionCodes.TranPrintChargesInd = 1 "

            ' AllClients adds nothing. SelectedClients appends whatever GenerateInClause returns
            ' for ColClientID directly after the column name, so that text completes the
            ' condition.
            Select Case SelectedClients
                Case Report.ClientOptions.ActiveClients
                    sql &= "AND ClntActiveInd = 1 "
                Case Report.ClientOptions.InactiveClients
                    sql &= "AND ClntActiveInd = 0 "
                Case Report.ClientOptions.AllClients
                    'do nothing, don't want to filter by any criteria
                Case Report.ClientOptions.SelectedClients
                    sql &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            ' The empty All cases in this and the next two blocks leave the query unfiltered on
            ' that dimension.
            Select Case SelectedProviders
                Case Report.ProviderOptions.AllProviders
                Case Report.ProviderOptions.SelectedProviders
                    sql &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select
            Select Case SelectedInsCompanies
                Case Report.InsCompanyOptions.AllInsuranceCompenies
                Case Report.InsCompanyOptions.SelectedInsuranceCompenies
                    sql &= "AND InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

            Select Case SelectedActions
                Case Report.ActionOptions.All
                Case Report.ActionOptions.SelectedActions
                    sql &= "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)
            End Select

            ' The name is tested for client, then provider, then insurance, and the first match
            ' wins. A name with none of these words gets no ORDER BY. Each ordering ends with
            ' client id, date and transaction id, so one client's charges stay together in date
            ' order.
            If ReportInternalName.ToLower.Contains("client") Then
                sql &= "ORDER BY ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("provider") Then
                sql &= "ORDER BY ProvLastName, ProvFirstName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("insurance") Then
                sql &= "ORDER BY InsrName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            End If
        Else

            ' The non-Access dialect uses + for concatenation and CASE in place of IIF.
            sql &= "SELECT Clients.ClntId, ClntLastName + ', ' + ClntFirstName AS ClntName, ClntNotes, "
            sql &= "InsuranceCompanies.InsrId, Insrname, InsrPhone, "
            sql &= "ProvLastName + ', ' + ProvFirstName AS ProvName, tranName, "
            sql &= "ClientTransactions.Ctrnid, ClientTransactions.CtrnDate AS CtrnDateCharge, ClientTransactions.CtrnNotes, "
            If ReportInternalName.ToLower.Contains("primary") Then
                sql &= "ClientTransactions.CtrnInsrFiledPrimeDate as CtrnInsFiledDate, "
            Else
                sql &= "ClientTransactions.CtrnInsrFiled2ndDate as CtrnInsFiledDate, "
            End If
            sql &= "ClientTransactions.CtrnAmount AS CtrnProvFee, "
            sql &= "(CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END) as CtrnFeeAdj, "
            ' Here the earlier aliases are not reused: the CASE expression and CtrnAmount are
            ' written out again in full. Any change to the fee logic must be made in each repeated
            ' copy.
            sql &= "ClientTransactions.CtrnAmount -  Abs((CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END))as CtrnAllowedFee, "

            ' This is the same calculation as the Access CcdiOtherDistrib, with the allowed fee
            ' expanded inline. It gives the same results, for example -20 for an allowed fee of 80
            ' and an insurer share of 60.
            sql &= "(ClientTransactions.CtrnAmount -  Abs((CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END)) - (CcdiNetDue + Abs(CcdiAdjustment))) *- 1 As CcdiOtherDistrib, "
            sql &= "CcdiNetDue + Abs(CcdiAdjustment) As CcdiInsrDistrib,"
            sql &= "CcdiAdjustment as CCdiAdj, "
            sql &= "CcdiNetDue as CcdiResponsibleFor, "
            sql &= "CcdiAmountPaid * -1 As CcdiPaid, "
            sql &= "CcdiAmountDue as CCdiAmtDue "
            ' This keeps the bracketed join layout from the Access branch, so the two queries stay
            ' line-for-line comparable.
            sql &= "FROM ((((((CtrnChargeDistributions "
            sql &= "LEFT JOIN ClientInsurancePolicies ON CtrnChargeDistributions.CPolId = ClientInsurancePolicies.CpolId) "
            sql &= "INNER JOIN ClientTransactions ON ClientTransactions.CtrnID=CtrnChargeDistributions.CtrnID) "
            sql &= "INNER JOIN Clients ON Clients.ClntID =ClientTransactions.ClntID) "
            sql &= "LEFT JOIN Providers ON ClientTransactions.ProvId = Providers.ProvId) "
            sql &= "LEFT JOIN InsuranceCompanies ON InsuranceCompanies.InsrId=ClientInsurancePolicies.InsrId) "
            sql &= "INNER JOIN TransactionCodes ON ClientTransactions.TranId = TransactionCodes.TranId) "

            sql &= "WHERE CCDiType=1 "
            If ReportInternalName.ToLower.Contains("primary") Then
                sql &= "and CPolType='P' "
            Else
                sql &= "and CPolType='S' "
            End If
            ' Dates are passed as unseparated yyyyMMdd strings, built with the invariant culture,
            ' in place of Access's #MM/dd/yyyy#.
            sql &= "AND  ClientTransactions.CtrnDate >= '" & CDate(DateFrom).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' and ClientTransactions.CtrnDate <= '" & CDate(DateTo).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "' "

            ' This selects filed or unfiled charges with the same primary/secondary column choice
            ' as the Access branch.
            Select Case ChargesToInclude.ToLower
                Case "filed"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sql &= "AND CtrnInsrFiledPrimeDate IS NOT NULL "
                    Else
                        sql &= "AND CtrnInsrFiled2ndDate IS NOT NULL "
                    End If
                Case "unfiled"
                    If ReportInternalName.ToLower.Contains("primary") Then
                        sql &= "AND CtrnInsrFiledPrimeDate IS NULL "
                    Else
                        sql &= "AND CtrnInsrFiled2ndDate IS NULL "
                    End If
            End Select
            sql &= "And CcdiNetDue >0 "
            sql &= "AND ClientTransactions.CtrnStatus <> 'S' "
            ' This is the + '' counterpart of the Access & '' comparison on the transaction type.
            sql &= "and TransactionCodes.TranType + '' = 'C' "
            sql &= "and TransactionCodes.TranPrintChargesInd = 1 "

            ' The client, provider, insurance company and action filters are identical to the
            ' Access branch.
            Select Case SelectedClients
                Case Report.ClientOptions.ActiveClients
                    sql &= "AND ClntActiveInd = 1 "
                Case Report.ClientOptions.InactiveClients
                    sql &= "AND ClntActiveInd = 0 "
                Case Report.ClientOptions.AllClients
                    'do nothing, don't want to filter by any criteria
                Case Report.ClientOptions.SelectedClients
                    sql &= "AND Clients.ClntId " & GenerateInClause(ColClientID)
            End Select
            Select Case SelectedProviders
                Case Report.ProviderOptions.AllProviders
                Case Report.ProviderOptions.SelectedProviders
                    sql &= "AND Providers.ProvId " & GenerateInClause(ColProviderID)
            End Select
            Select Case SelectedInsCompanies
                Case Report.InsCompanyOptions.AllInsuranceCompenies
                Case Report.InsCompanyOptions.SelectedInsuranceCompenies
                    sql &= "AND InsuranceCompanies.InsrId " & GenerateInClause(ColInsuranceCompanyID)
            End Select

            Select Case SelectedActions
                Case Report.ActionOptions.All
                Case Report.ActionOptions.SelectedActions
                    sql &= "AND TransactionCodes.TranId " & GenerateInClause(ColActionsID)
            End Select

            ' The same first-match rule on the internal name picks the sort order here.
            If ReportInternalName.ToLower.Contains("client") Then
                sql &= "ORDER BY ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("provider") Then
                sql &= "ORDER BY ProvLastName, ProvFirstName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            ElseIf ReportInternalName.ToLower.Contains("insurance") Then
                sql &= "ORDER BY InsrName, ClntLastName, ClntFirstName, Clients.ClntId, ClientTransactions.CtrnDate, ClientTransactions.CtrnId"
            End If

        End If
        ' Only the branch matching DBType has added text, so the stored statement is written in a
        ' single dialect.
        ParentSQLStatement = sql
    End Sub


End Class
