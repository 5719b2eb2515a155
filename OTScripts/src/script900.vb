Imports Migrator.Framework

''' <summary>
''' The practice database as it stood at version 900, the state script901 starts from: the tables the
''' later scripts alter and the programs read, with the DefaultFieldValues Version row that every script
''' updates. Columns that a later script adds are left to that script. Down drops every table again.
''' </summary>
<Migration(900)> Public Class script900 : Inherits Migration

    ''' <summary>
    ''' Up creates 26 tables in one pass and seeds a single row, the Version setting. Every table
    ''' except Company and DefaultFieldValues gets a primary key straight after its AddTable. No
    ''' foreign keys, unique constraints or indexes are added, so the id columns repeated across
    ''' tables (ClntId, CPolId, PartId, ProvId, InsrId, TranId, CtrnId and more) link rows only by
    ''' matching values. Almost every column is declared with ColumnProperty.Null. Company is
    ''' created with no key column at all, and nothing here limits it to one row.
    ''' </summary>
    Public Overrides Sub Up()
        ' Company gets its CompanyID identity in script1000.
        Database.AddTable("Company", _
            New Column("CompName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompCity", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompState", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompZIpCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompPhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLastLine", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLateOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLateTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLateThree", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLateFour", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLateFive", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillLateSix", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillToOnRightInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompBillPrintFilingHistoryInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompDBVersion", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillPrintDeductibleInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompTaxId", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompElectronicBillingInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompEDIFileName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompNSFFileName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompNSFSubId", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompSSNorEINInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompNSFSubmissionType", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompOverduePaymentMessage", DbType.Single, ColumnProperty.Null), _
            New Column("CompBillPrintClntAgingDetailInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompNSFSubmissionNo", DbType.Int32, ColumnProperty.Null), _
            New Column("CompBillPrintClntAgingSummaryInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompNSFBatchNo", DbType.Int32, ColumnProperty.Null), _
            New Column("CompBillPrintClntActivityDetailInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompNSFLineNo", DbType.Int32, ColumnProperty.Null), _
            New Column("CompBillPrintClntActivitySummaryInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompNSFReceiverId", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillPrintProvEarningsDetailInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompNSFReceiverTypeCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillPrintProvEarningsSummaryInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompPrenInd", DbType.Int16, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("CompNSFPassword", DbType.String, 255, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CompClntNotes", DbType.String, 4000, ColumnProperty.Null), _
            New Column("CompInterestRate", DbType.Double, ColumnProperty.Null), _
            New Column("CompActivateInterestInd", DbType.Single, ColumnProperty.Null), _
            New Column("TranIdInterest", DbType.Int32, ColumnProperty.Null), _
            New Column("CompHCFAAddressOnLeftInd", DbType.Single, ColumnProperty.Null), _
            New Column("CompEDIContactName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompEDIContactNbr", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompEDIContactType", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompEDINumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompReceiverName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompReceiverID", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceCity", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceState", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceZipcode", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceTaxID", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompServiceTaxIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompUseForBox33", DbType.Int16, ColumnProperty.Null), _
            New Column("CompAutoArchive", DbType.Int32, ColumnProperty.Null), _
            New Column("CompBillToPosition", DbType.Single, ColumnProperty.Null), _
            New Column("CompInsrLabelPos", DbType.Double, ColumnProperty.Null), _
            New Column("CompIntrchgSndrID", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompIntrchgSndrIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompIntrchgRcvrIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompBillPrintSepPmnts", DbType.Int16, ColumnProperty.Null), _
            New Column("CompCompleteISARec", DbType.String, 255, ColumnProperty.Null), _
            New Column("CompCompleteGSRec", DbType.String, 255, ColumnProperty.Null), _
            New Column("compRxUseSystem", DbType.Int16, ColumnProperty.Null), _
            New Column("compRxUserID", DbType.String, 255, ColumnProperty.Null), _
            New Column("compRxUserName", DbType.String, 255, ColumnProperty.Null), _
            New Column("compFax", DbType.String, 255, ColumnProperty.Null), _
            New Column("compRxCallBackNbr", DbType.String, 255, ColumnProperty.Null), _
            New Column("compUsingGEDI", DbType.Int16, ColumnProperty.Null), _
            New Column("compUseCCProc", DbType.Int16, ColumnProperty.Null), _
            New Column("compCCMerchantID", DbType.String, 255, ColumnProperty.Null), _
            New Column("compCCRegKey", DbType.String, 255, ColumnProperty.Null), _
            New Column("compProcAmex", DbType.Int16, ColumnProperty.Null), _
            New Column("compProcDiscover", DbType.Int16, ColumnProperty.Null), _
            New Column("CompLogo", DbType.Binary, ColumnProperty.Null), _
            New Column("CompLogoScale", DbType.Int16, ColumnProperty.Null), _
            New Column("CompBillToLeft", DbType.Single, ColumnProperty.Null), _
            New Column("CompBillToTop", DbType.Single, ColumnProperty.Null), _
            New Column("CompBillFromLeft", DbType.Single, ColumnProperty.Null), _
            New Column("CompBillFromTop", DbType.Single, ColumnProperty.Null), _
            New Column("CompEmailMessage", DbType.String, 4000, ColumnProperty.Null))

        ' Clients is keyed by the identity ClntId, numbered 1, 2, 3 in insert order. ProvId and
        ' ProvIdAdditional share their name and Int32 type with Providers.ProvId, but no
        ' constraint ties them. The balance columns (ClntCurrentBalance, ClntBalanceForward,
        ' ClntPortionBalance, ClntPortionBalanceOT2) are stored Currency values with no
        ' computation behind them, so they agree with the transactions only as far as the writing
        ' code keeps them in step. Most Ind columns are Single, but ClntLegalRepInd,
        ' ClntResponsibilityInd and ClntAbuseInd are strings, so the column type, not the name,
        ' decides how a flag reads back.
        Database.AddTable("Clients", _
            New Column("ClntId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClntActiveInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntMr", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntPurgeInd", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntFirstName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntLastName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntMiddleInitial", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSuffix", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntBirthDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProvId", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvIdAdditional", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntCity", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntState", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntZipCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntHomePhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntHomeExt", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntWorkPhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntWorkExt", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSex", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFirstVisitDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntOtherNumberOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("LookIdNUMBOne", DbType.Int32, ColumnProperty.Null), _
            New Column("TranIdQuickCharge", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntOtherNumberTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntUsualFee", DbType.Currency, ColumnProperty.Null), _
            New Column("ClntFeeAdjustment", DbType.Currency, ColumnProperty.Null), _
            New Column("LookIdNUMBTwo", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntCurrentBalance", DbType.Currency, ColumnProperty.Null), _
            New Column("ClntBalanceForward", DbType.Currency, ColumnProperty.Null), _
            New Column("ClntSSN", DbType.String, 255, ColumnProperty.Null), _
            New Column("LookIdEMPL", DbType.Int32, ColumnProperty.Null), _
            New Column("LookIdMARS", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntEmployer", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntAutoAccidentInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntWorkAccidentInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntAutoAccidentState", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntOtherAccidentInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntSignatureInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntAssignBenefitsInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntIllnessDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntSameIllnessDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntUnableToWorkFromDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntUnableToWorkToDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntReferringMDName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntReferringMDNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSignatureDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntHospitalizationFromDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntHospitalizationToDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntOutsideLabInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntOutsideLabCharges", DbType.Currency, ColumnProperty.Null), _
            New Column("ClntMedicaidResubmissionCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntMedicaidResubmissionRefNo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntAcceptAssignmentInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntFacilityUseProvInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntReferringMDIDType", DbType.Int16, ColumnProperty.Null), _
            New Column("ClntReferringMDSCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFacilityOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFacilityTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntReferringMDDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntFacilityThree", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFacilityFour", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntMonthsWithoutPay", DbType.Int16, ColumnProperty.Null), _
            New Column("ClntNotes", DbType.String, 4000, ColumnProperty.Null), _
            New Column("ClntIncludeInProcessInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPortionBalance", DbType.Currency, ColumnProperty.Null), _
            New Column("ClntPortionBalanceOT2", DbType.Currency, ColumnProperty.Null), _
            New Column("RefrId", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntPrintBill", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintChargesOnlyInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintLateMessagesInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintCPTInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintClntNameInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintAxisInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintFirstVisitInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntPrintProvNameInd", DbType.Single, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("BLayId", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("ClntFeeChangeReminderInd", DbType.Single, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntFeeChangeReminder", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFeeChangeDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntFeeChangeSessions", DbType.Int16, ColumnProperty.Null), _
            New Column("ClntEmailAddress", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFacilityLabNPI", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntPatientGeneration", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntTypeOfResidence", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntTypeOfClaim", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntLegalRepInd", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntOriginCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSignatureSource", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntExternalCauseOfAccident", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntResponsibilityInd", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntAccidentHour", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntAbuseInd", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntFacilityLabNPIType", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntDisabilityType", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntAdmissionDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntDischargeDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntSupvProvNPI", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSupvProvLastName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSupvProvFirstName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSupvProvMI", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSupvProvState", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntEMTParamedicLastName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntPatientAccountNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntEMTParamedicFirstName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntEMTParamedicMI", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntBillAddInterestInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntSupvProvNPIType", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntHCFABox19", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntReferringMDSecID", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSpecialProgramCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntRefMDLastSeenDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClntSupvProvSecID", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntSupvProvSecIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("clntFacilityOtherID", DbType.String, 255, ColumnProperty.Null), _
            New Column("clntFacilityOtherIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntDateIllnessQual", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntDateOtherQual", DbType.String, 255, ColumnProperty.Null), _
            New Column("ClntReferralQual", DbType.String, 255, ColumnProperty.Null))
        ' ClntId is an identity column. On SQL Server, an insert may not supply it unless identity
        ' insert is switched on for the table. The key matches the ClntId values stored in
        ' ClientTransactions, ClientInsurancePolicies, ClientParties, ClientDiagnosis and
        ' ClientChargeDistributions.
        Database.AddPrimaryKey("PK_Clients", "Clients", "ClntId")

        ' ClientTransactions keeps one row per transaction, with the date and the time in two
        ' separate DateTime columns, CtrnDate and CtrnTime. The four CtrnSumOfCCDI columns
        ' (Adjustment, AmountPaid, AmountDue, NetDue) take their names from the CCDi columns of
        ' CtrnChargeDistributions. They are created as plain Currency columns, with no trigger or
        ' computed definition, so they equal those sums only if the code that writes distributions
        ' updates them too. CtrnAmountPaid and CtrnAmountUnallocated are stored the same way.
        ' CtrnDiagnosisPointer (Int16) and CtrnDiagnosisPointers (a 255-character string) both
        ' exist side by side.
        Database.AddTable("ClientTransactions", _
            New Column("CtrnId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClntId", DbType.Int32, ColumnProperty.Null), _
            New Column("PartId", DbType.Int32, ColumnProperty.Null), _
            New Column("CPolId", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnRoleType", DbType.Single, ColumnProperty.Null), _
            New Column("TranId", DbType.Int32, ColumnProperty.Null), _
            New Column("ProvId", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProvIdAdditional", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnAmount", DbType.Currency, ColumnProperty.Null), _
            New Column("CtrnTime", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnDuration", DbType.Int16, ColumnProperty.Null), _
            New Column("CtrnFeeAdjustment", DbType.Currency, ColumnProperty.Null), _
            New Column("CtrnNotes", DbType.String, 4000, ColumnProperty.Null), _
            New Column("CtrnReferenceNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("PMetId", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnDailySummaryDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnMoveToHistoryDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnInsrFiledPrimeDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnInsrFiled2ndDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnAmountPaid", DbType.Currency, ColumnProperty.Null), _
            New Column("CtrnAmountUnallocated", DbType.Currency, ColumnProperty.Null), _
            New Column("CtrnBillingDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnSumOfCCDIAdjustment", DbType.Currency, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnSumOfCCDIAmountPaid", DbType.Currency, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnSumOfCCDIAmountDue", DbType.Currency, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnSumOfCCDINetDue", DbType.Currency, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CtrnDiagnosisPointer", DbType.Int16, ColumnProperty.Null), _
            New Column("CtrnDiagnosisPointers", DbType.String, 255, ColumnProperty.Null), _
            New Column("PosyId", DbType.Int32, ColumnProperty.Null), _
            New Column("TosyId", DbType.Int32, ColumnProperty.Null), _
            New Column("ProvIdSignature", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnEPSDTFamilyPlan", DbType.String, 255, ColumnProperty.Null), _
            New Column("CtrnEMG", DbType.String, 255, ColumnProperty.Null), _
            New Column("CtrnCOB", DbType.String, 255, ColumnProperty.Null), _
            New Column("CtrnServExceptionCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("RecurTranID", DbType.Int32, ColumnProperty.Null), _
            New Column("ctrn24KP", DbType.String, 255, ColumnProperty.Null), _
            New Column("ctrn24KS", DbType.String, 255, ColumnProperty.Null), _
            New Column("ctrnQuickPayRef", DbType.String, 255, ColumnProperty.Null), _
            New Column("ctrn24Sup", DbType.String, 255, ColumnProperty.Null), _
            New Column("QDSessionID", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnStatus", DbType.String, 255, ColumnProperty.Null))
        ' CtrnId is the value that CtrnChargeDistributions.CtrnId and PaymentAllocations.CtrnId
        ' repeat. Without foreign keys or cascades, deleting a transaction leaves those rows in
        ' place unless the deleting code removes them itself.
        Database.AddPrimaryKey("PK_ClientTransactions", "ClientTransactions", "CtrnId")

        ' CCDiType tells the distribution's party: 0 client, 1 insurance policy (CPolId), 2 other party (PartId).
        Database.AddTable("CtrnChargeDistributions", _
            New Column("CCDiId", DbType.Int32, ColumnProperty.Identity), _
            New Column("CtrnId", DbType.Int32, ColumnProperty.Null), _
            New Column("CCDiPercentDue", DbType.Single, ColumnProperty.Null), _
            New Column("CCDiFixedAmount", DbType.Currency, ColumnProperty.Null), _
            New Column("CCDiAdjustment", DbType.Currency, ColumnProperty.Null), _
            New Column("CCDiNetDue", DbType.Currency, ColumnProperty.Null), _
            New Column("CCDiAmountPaid", DbType.Currency, ColumnProperty.Null), _
            New Column("CCDiAmountDue", DbType.Currency, ColumnProperty.Null), _
            New Column("CCDiCompletedInd", DbType.Single, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("PartId", DbType.Int32, ColumnProperty.Null), _
            New Column("CPolId", DbType.Int32, ColumnProperty.Null), _
            New Column("CCDiType", DbType.Int16))
        ' Each distribution row holds its own terms, CCDiPercentDue and CCDiFixedAmount, alongside
        ' four stored Currency results: CCDiAdjustment, CCDiNetDue, CCDiAmountPaid and
        ' CCDiAmountDue. Nothing in the schema derives one of these from another. CCDiType is the
        ' only column besides the key declared without ColumnProperty.Null, unlike every other
        ' column in the table, so inserts should always give it a value. CCDiId is the value that
        ' PaymentAllocations.CCDiId names.
        Database.AddPrimaryKey("PK_CtrnChargeDistributions", "CtrnChargeDistributions", "CCDiId")

        ' Each allocation row carries a CtrnId, a CCDiId and a PallAmount, with
        ' PallAmountToDeductible beside it. A CtrnChargeDistributions row has a CtrnId of its own,
        ' so the CtrnId on an allocation and the CtrnId of the distribution it names are two
        ' separate values. The schema requires neither that they match nor that they differ.
        Database.AddTable("PaymentAllocations", _
            New Column("PallId", DbType.Int32, ColumnProperty.Identity), _
            New Column("CtrnId", DbType.Int32, ColumnProperty.Null), _
            New Column("CCDiId", DbType.Int32, ColumnProperty.Null), _
            New Column("PallAmount", DbType.Currency, ColumnProperty.Null), _
            New Column("PallAmountToDeductible", DbType.Currency, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' The key covers only PallId. Two rows with the same CtrnId, CCDiId and amounts are both
        ' accepted, and one distribution can carry any number of allocations.
        Database.AddPrimaryKey("PK_PaymentAllocations", "PaymentAllocations", "PallId")

        ' CPolAcceptAssign is still a smallint with a default here; script1000 turns it into a Y/N flag.
        Database.AddTable("ClientInsurancePolicies", _
            New Column("CPolId", DbType.Int32, ColumnProperty.Identity), _
            New Column("CPolActiveInd", DbType.Single, ColumnProperty.Null), _
            New Column("ClntId", DbType.Int32, ColumnProperty.Null), _
            New Column("PartId", DbType.Int32, ColumnProperty.Null), _
            New Column("InsrId", DbType.Int32, ColumnProperty.Null), _
            New Column("ProvId", DbType.Int32, ColumnProperty.Null), _
            New Column("CPolFileInd", DbType.Int32, ColumnProperty.Null), _
            New Column("CPolPolicyBeginDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CPolPolicyEndDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CPolPolicy", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolGroup", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolPolicy2", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolPortionBalance", DbType.Currency, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("CPolPolicy2Type", DbType.String, 255, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("LookIdITCD", DbType.Int32, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("LookIdCFIC", DbType.Int16, ColumnProperty.Null), _
            New Column("CPolPatPolicy", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolPatPolicy2", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolPatPolicyType", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolMedicareCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolPropertyClaim", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolInsrTypeCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolRxHlthPlanSummaryID", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolAcceptAssign", DbType.Int16, ColumnProperty.Null), _
            New Column("CPolMedicareAssign", DbType.String, 255, ColumnProperty.Null), _
            New Column("cPolRelOfInfo", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolGroupName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolHCFABox19", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPol2300PWK01", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPol2300CN104", DbType.String, 255, ColumnProperty.Null), _
            New Column("CPolType", DbType.String, 255, ColumnProperty.Null))
        ' CPolId is the value that ClientTransactions, CtrnChargeDistributions,
        ' ClientChargeDistributions and ClientManagedCareContracts store in their own CPolId
        ' columns. Each policy row also carries ClntId, InsrId, ProvId and PartId, each linked by
        ' value only. CPolPolicyBeginDate and CPolPolicyEndDate are both nullable, so a policy can
        ' be stored without either end of its period.
        Database.AddPrimaryKey("PK_ClientInsurancePolicies", "ClientInsurancePolicies", "CPolId")
        ' Raw T-SQL is used here, in SQL Server syntax with the dbo schema, because the AddTable
        ' call gives the column no default. The default of 0 applies only when an insert leaves
        ' CPolAcceptAssign out; an insert that writes NULL explicitly still stores null. The
        ' constraint has a fixed name because SQL Server will not alter or drop a column while a
        ' default constraint depends on it, so a later change must drop the constraint by this
        ' name first. The statement needs the table, so it must come after AddTable.
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] ADD CONSTRAINT [DF_ClientInsurancePolicies_CPolAcceptAssign] DEFAULT ((0)) FOR [CPolAcceptAssign]")

        ' ClientParties holds people attached to a client through ClntId. Each has a RoleId that
        ' shares its name and type with PartyRoles.RoleId. PartId is the value that
        ' ClientTransactions, CtrnChargeDistributions, ClientInsurancePolicies and
        ' ClientChargeDistributions store in their PartId columns. PartPortionBalance is a stored
        ' Currency figure kept in step only by the code that writes it. PartSameAddressInd and
        ' PartPrintBill are Single flags.
        Database.AddTable("ClientParties", _
            New Column("PartId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClntId", DbType.Int32, ColumnProperty.Null), _
            New Column("PartName", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartMr", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartFirstName", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartLastName", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartMiddleInitial", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartSuffix", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartCity", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartState", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartZipCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartHomePhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartHomeExt", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartWorkPhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartWorkExt", DbType.String, 255, ColumnProperty.Null), _
            New Column("RoleId", DbType.Int32, ColumnProperty.Null), _
            New Column("PartSex", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartSSN", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartEmployer", DbType.String, 255, ColumnProperty.Null), _
            New Column("PartBirthDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("PartNotes", DbType.String, 4000, ColumnProperty.Null), _
            New Column("PartSameAddressInd", DbType.Single, ColumnProperty.Null), _
            New Column("PartPrintBill", DbType.Single, ColumnProperty.Null), _
            New Column("BLayId", DbType.Int32, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("PartPortionBalance", DbType.Currency, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("PartCellPhone", DbType.String, 255, ColumnProperty.Null))
        ' PartId is an identity, so a party's id depends only on insert order and is never reused
        ' by the sequence, even after the row is deleted.
        Database.AddPrimaryKey("PK_ClientParties", "ClientParties", "PartId")

        ' PartyRoles pairs a RoleName with a RoleHCFARelationToInsured string. Up inserts no
        ' roles, so the table starts empty and a ClientParties.RoleId has nothing to match until
        ' roles are added.
        Database.AddTable("PartyRoles", _
            New Column("RoleId", DbType.Int32, ColumnProperty.Identity), _
            New Column("RoleName", DbType.String, 255, ColumnProperty.Null), _
            New Column("RoleHCFARelationToInsured", DbType.String, 255, ColumnProperty.Null))
        ' RoleId is an identity, so the first role inserted gets 1, the next 2, and so on. Code
        ' that relies on a fixed RoleId therefore depends on the order in which roles were
        ' inserted.
        Database.AddPrimaryKey("PK_PartyRoles", "PartyRoles", "RoleId")

        ' InsrId is the value that ClientInsurancePolicies, InsrHCFAOverrides and
        ' ProviderInsuranceIDs repeat in their InsrId columns. InsrElectronicBillingInd and
        ' InsrSecondaryFilingInd are Single flags. InsrExpClaimProcessDays is also Single, so a
        ' day count stored there can carry a fraction. InsrHCFABox29POption, InsrHCFABox29SOption,
        ' insrHCFAType and InsrUseCompTaxonomyInd are Int16, while insrNoNPISupport,
        ' insrUseProvAddrInfo and the InsrExclud columns are strings.
        Database.AddTable("InsuranceCompanies", _
            New Column("InsrId", DbType.Int32, ColumnProperty.Identity), _
            New Column("InsrName", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrCity", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrState", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrZipCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrPhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("LookIdINST", DbType.Int32, ColumnProperty.Null), _
            New Column("InsrIncludeInProcessInd", DbType.Single, ColumnProperty.Null), _
            New Column("InsrPrintAddressOnHCFAInd", DbType.Single, ColumnProperty.Null), _
            New Column("InsrMedicaidId", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrTypeOfService", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrTPOSOffice", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrEDICode", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrTPOSInpatient", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrEmailAddress", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrTPOSOutpatient", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrElectronicBillingInd", DbType.Single, ColumnProperty.Null), _
            New Column("InsrSecondaryFilingInd", DbType.Single, ColumnProperty.Null), _
            New Column("InsrPPOId", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrExpClaimProcessDays", DbType.Single, ColumnProperty.Null), _
            New Column("InsrLocationId", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrHCFABox24aFormat", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrSourceOfPayment", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrReceiverTypeCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("InsrTypeCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("InsrIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("insrSecID", DbType.String, 255, ColumnProperty.Null), _
            New Column("LookIdEFIL", DbType.Int32, ColumnProperty.Null), _
            New Column("insrSecIDType", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrHCFABox29POption", DbType.Int16, ColumnProperty.Null), _
            New Column("InsrHCFABox29SOption", DbType.Int16, ColumnProperty.Null), _
            New Column("insrNoNPISupport", DbType.String, 255, ColumnProperty.Null), _
            New Column("insrSecProvIDs", DbType.String, 255, ColumnProperty.Null), _
            New Column("insrHCFAType", DbType.Int16, ColumnProperty.Null), _
            New Column("insrUseProvAddrInfo", DbType.String, 255, ColumnProperty.Null), _
            New Column("insrSet2010AAtoInd", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrExclud2310BREF", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrExclud2310BPRV", DbType.String, 255, ColumnProperty.Null), _
            New Column("InsrUseCompTaxonomyInd", DbType.Int16, ColumnProperty.Null))
        ' The key is InsrId alone. Two companies with the same InsrName or InsrEDICode are both
        ' accepted, because no unique constraint is added.
        Database.AddPrimaryKey("PK_InsuranceCompanies", "InsuranceCompanies", "InsrId")

        ' Each override row ties an InsrId to a field through HFldId. For that field it gives
        ' IHorLeaveBlankInd, IHorOverrideText and HFldIdCopyFrom, a second field id, so two of its
        ' columns hold HCFAFields.HFldId values. No unique constraint covers InsrId and HFldId
        ' together, so code reading overrides has to cope with more than one row for the same
        ' insurer and field.
        Database.AddTable("InsrHCFAOverrides", _
            New Column("IHorId", DbType.Int32, ColumnProperty.Identity), _
            New Column("InsrId", DbType.Int32, ColumnProperty.Null), _
            New Column("HFldId", DbType.Int32, ColumnProperty.Null), _
            New Column("IHorLeaveBlankInd", DbType.Single, ColumnProperty.Null), _
            New Column("HFldIdCopyFrom", DbType.Int32, ColumnProperty.Null), _
            New Column("IHorOverrideText", DbType.String, 255, ColumnProperty.Null))
        ' IHorId is the only key. The identity numbers say nothing about insurer or field, so
        ' lookups have to go through InsrId and HFldId.
        Database.AddPrimaryKey("PK_InsrHCFAOverrides", "InsrHCFAOverrides", "IHorId")

        ' HCFAFields gives each field a name, two Single flags (HFldOverrideInd and
        ' HFldCanCopyInd) and an Int32 HFldSortOrder. That sort order lets display order differ
        ' from id order. Up inserts no field rows.
        Database.AddTable("HCFAFields", _
            New Column("HFldId", DbType.Int32, ColumnProperty.Identity), _
            New Column("HFldName", DbType.String, 255, ColumnProperty.Null), _
            New Column("HFldOverrideInd", DbType.Single, ColumnProperty.Null), _
            New Column("HFldCanCopyInd", DbType.Single, ColumnProperty.Null), _
            New Column("HFldSortOrder", DbType.Int32, ColumnProperty.Null))
        ' HFldId is an identity, and InsrHCFAOverrides stores these ids in two columns. Loading
        ' the fields in a different order would change the ids those stored overrides point at.
        Database.AddPrimaryKey("PK_HCFAFields", "HCFAFields", "HFldId")

        ' ProvId on Providers matches, by name and type, ProvId in Clients, ClientTransactions,
        ' ClientInsurancePolicies and ProviderInsuranceIDs. It also matches ProvIdAdditional in
        ' Clients and ClientTransactions, and ProvIdSignature in ClientTransactions. The working
        ' week is stored as seven Single day flags plus ProvWorkStartTime and ProvWorkEndTime as
        ' full DateTime values. The provider's number fields (NPI, Medicare, Medicaid and others)
        ' are all 255-character strings, so leading zeros survive.
        Database.AddTable("Providers", _
            New Column("ProvId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ProvFirstName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvLastName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvCity", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvState", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvZipCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvPhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvIncludeInProcessInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvSSN", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvTaxID", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvElectronicBillingInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvLicense", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvPrintSSNOnBillInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvPrintTaxIdOnBillInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvPrintLicenseOnBillInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvHCFAFedTaxId", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFASSNInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvHCFABillingAddressOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFABillingAddressTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFABillingAddressThree", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFABillingAddressFour", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFABillingPhone", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvEmailAddress", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFANameOne", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProvEMCProvId", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvHCFANameTwo", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvMedicareNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProvUPINUSINId", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvMedicaidNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvChampusNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvBlueShieldNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvCommercialNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvOtherNumber1", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvOtherNumber2", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvTypeOrganization", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvOrganizationName", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvRenderingNPI", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvSpecialityLicenseNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvSpeciality", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvWorkMonInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvWorkTueInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvWorkWedInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvWorkThuInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvWorkFriInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvWorkSatInd", DbType.Single, ColumnProperty.Null), _
            New Column("ProvWorkStartTime", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProvWorkEndTime", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProvWorkSunInd", DbType.Single, ColumnProperty.Null), _
            New Column("provDEANum", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProvSameAsPayTo", DbType.String, 255, ColumnProperty.Null), _
            New Column("provNPI", DbType.String, 255, ColumnProperty.Null), _
            New Column("provNPIOrg", DbType.String, 255, ColumnProperty.Null))
        ' ProvId is the key. Nothing prevents two providers from sharing an NPI or tax id.
        Database.AddPrimaryKey("PK_Providers", "Providers", "ProvId")

        ' Here the identity key ProvInsId is the second column, behind a nullable ProvId. Each row
        ' stores one number, PrinNum with its PrinNumType, for a ProvId and InsrId pair.
        ' provSameAsPayTo is Int16 in this table, while Providers.ProvSameAsPayTo is a string, so
        ' values of the two do not compare directly. No unique constraint covers ProvId, InsrId
        ' and PrinNumType, so the same pair can hold several numbers of one type.
        Database.AddTable("ProviderInsuranceIDs", _
            New Column("ProvId", DbType.Int32, ColumnProperty.Null), _
            New Column("ProvInsId", DbType.Int32, ColumnProperty.Identity), _
            New Column("PrinNum", DbType.String, 255, ColumnProperty.Null), _
            New Column("PrinNumType", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("UseForHCFAInd", DbType.Int16, ColumnProperty.Null), _
            New Column("provSameAsPayTo", DbType.Int16, ColumnProperty.Null), _
            New Column("InsrId", DbType.Int32, ColumnProperty.Null))
        ' The key is ProvInsId, not ProvId. A lookup by provider and insurer can therefore return
        ' any number of rows.
        Database.AddPrimaryKey("PK_ProviderInsuranceIDs", "ProviderInsuranceIDs", "ProvInsId")

        ' TranId on TransactionCodes matches ClientTransactions.TranId, Clients.TranIdQuickCharge
        ' and Company.TranIdInterest by name and type. TranType is a free 255-character string.
        ' ProcIdRegular and TranRegularModifier point a code at a procedure, and PosyId and TosyId
        ' also appear on ClientTransactions, so a transaction row can hold its own values beside
        ' those of its code. TranPctToProv and TranDaysOrUnits are Double.
        Database.AddTable("TransactionCodes", _
            New Column("TranId", DbType.Int32, ColumnProperty.Identity), _
            New Column("TranName", DbType.String, 255, ColumnProperty.Null), _
            New Column("TranDescription", DbType.String, 255, ColumnProperty.Null), _
            New Column("TranType", DbType.String, 255, ColumnProperty.Null), _
            New Column("TranPrintChargesInd", DbType.Int16, ColumnProperty.Null), _
            New Column("TranDaysOrUnits", DbType.Double, ColumnProperty.Null), _
            New Column("TranRegularModifier", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProcIdRegular", DbType.Int32, ColumnProperty.Null), _
            New Column("TranPctToProv", DbType.Double, ColumnProperty.Null), _
            New Column("PosyId", DbType.Int32, ColumnProperty.Null), _
            New Column("TosyId", DbType.Int32, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' TranId is an identity, so codes are numbered in insert order and a deleted code's number
        ' is not handed out again.
        Database.AddPrimaryKey("PK_TransactionCodes", "TransactionCodes", "TranId")

        ' ProcedureCodes stores ProcCode and ProcModifier as separate strings. ProcId is the value
        ' that TransactionCodes.ProcIdRegular and ContractProcedures.ProcId hold.
        Database.AddTable("ProcedureCodes", _
            New Column("ProcId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ProcCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProcModifier", DbType.String, 255, ColumnProperty.Null), _
            New Column("ProcDescription", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' The key is ProcId alone. The same ProcCode and ProcModifier can appear twice under
        ' different ProcIds, so searching by code can return several rows.
        Database.AddPrimaryKey("PK_ProcedureCodes", "ProcedureCodes", "ProcId")

        ' PlaceOfServiceCodes pairs a PosyCode with a PosyName. PosyId is the value stored in
        ' TransactionCodes.PosyId and ClientTransactions.PosyId.
        Database.AddTable("PlaceOfServiceCodes", _
            New Column("PosyId", DbType.Int32, ColumnProperty.Identity), _
            New Column("PosyCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("PosyName", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_PlaceOfServiceCodes", "PlaceOfServiceCodes", "PosyId")

        ' TypeOfServiceCodes has the same layout as PlaceOfServiceCodes. TosyId is the value
        ' stored in TransactionCodes.TosyId and ClientTransactions.TosyId.
        Database.AddTable("TypeOfServiceCodes", _
            New Column("TosyId", DbType.Int32, ColumnProperty.Identity), _
            New Column("TosyCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("TosyName", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_TypeOfServiceCodes", "TypeOfServiceCodes", "TosyId")

        ' Diagnosis keeps two code pairs on one row, DiagCode with DiagDescription and DSMCode
        ' with DSMDesc. It has three Single flags, DiagValidAxisOneInd, DiagValidAxisTwoInd and
        ' DiagValidAxisThreeInd, whose names match the three axis groups of ClientDiagnosis.
        Database.AddTable("Diagnosis", _
            New Column("DiagId", DbType.Int32, ColumnProperty.Identity), _
            New Column("DiagCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("DiagDescription", DbType.String, 255, ColumnProperty.Null), _
            New Column("DiagValidAxisOneInd", DbType.Single, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("DiagValidAxisTwoInd", DbType.Single, ColumnProperty.Null), _
            New Column("DiagValidAxisThreeInd", DbType.Single, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("DSMCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("DSMDesc", DbType.String, 255, ColumnProperty.Null))
        ' DiagId is the value held by the Int32 diagnosis slots in ClientDiagnosis. Because none
        ' of those slots has a foreign key, a Diagnosis row can be deleted while clients still
        ' name it.
        Database.AddPrimaryKey("PK_Diagnosis", "Diagnosis", "DiagId")

        ' Each row covers one client over ClidFromDate to ClidToDate. It holds 13 Int32 slots that
        ' match Diagnosis.DiagId by type: three axis groups of three (9) plus diagIDICD1 to
        ' diagIDICD4 (4). It also holds 24 string slots: diagicd9 plus a slot number 1 to 12, and
        ' diagicd10 plus a slot number 1 to 12. For example, diagicd912 is slot 12 of the first
        ' run and diagicd101 is slot 1 of the second, as the column order shows. diagICDSet
        ' (Int16) sits beside them, and ClidAxisFive is an Int16 value, not an id.
        Database.AddTable("ClientDiagnosis", _
            New Column("ClidId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClntId", DbType.Int32, ColumnProperty.Null), _
            New Column("ClidFromDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClidToDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("DiagIdAxisOne1", DbType.Int32, ColumnProperty.Null), _
            New Column("DiagIdAxisOne2", DbType.Int32, ColumnProperty.Null), _
            New Column("DiagIdAxisOne3", DbType.Int32, ColumnProperty.Null), _
            New Column("DiagIdAxisTwo1", DbType.Int32, ColumnProperty.Null), _
            New Column("DiagIdAxisTwo2", DbType.Int32, ColumnProperty.Null), _
            New Column("DiagIdAxisTwo3", DbType.Int32, ColumnProperty.Null), _
            New Column("ClidAxisFive", DbType.Int16, ColumnProperty.Null), _
            New Column("DiagIdAxisThree1", DbType.Int32, ColumnProperty.Null), _
            New Column("DiagIdAxisThree2", DbType.Int32, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("DiagIdAxisThree3", DbType.Int32, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("diagIDICD1", DbType.Int32, ColumnProperty.Null), _
            New Column("diagIDICD2", DbType.Int32, ColumnProperty.Null), _
            New Column("diagIDICD3", DbType.Int32, ColumnProperty.Null), _
            New Column("diagIDICD4", DbType.Int32, ColumnProperty.Null), _
            New Column("diagICDSet", DbType.Int16, ColumnProperty.Null), _
            New Column("diagicd91", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd92", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd93", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd94", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd95", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd96", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd97", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd98", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd99", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd910", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd911", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd912", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd101", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd102", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd103", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd104", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd105", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd106", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd107", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd108", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd109", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd1010", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd1011", DbType.String, 255, ColumnProperty.Null), _
            New Column("diagicd1012", DbType.String, 255, ColumnProperty.Null))
        ' ClidId is the only key. Nothing stops two rows for the same client from having
        ' overlapping date ranges.
        Database.AddPrimaryKey("PK_ClientDiagnosis", "ClientDiagnosis", "ClidId")

        ' A managed care contract hangs off a policy through CPolId, not off a client, so reaching
        ' the client goes through ClientInsurancePolicies. CareVisitsAuthorized, CareVisitsUsed
        ' and CareVisitsRemaining are three stored Doubles. With 20 authorized and 5 used,
        ' remaining reads 15 only if the writing code stored it. CareCommaDelimProvIds is a
        ' 255-character list: with four-digit ids and commas between them, 51 ids take 254
        ' characters and 52 would need 259.
        Database.AddTable("ClientManagedCareContracts", _
            New Column("CareId", DbType.Int32, ColumnProperty.Identity), _
            New Column("CPolId", DbType.Int32, ColumnProperty.Null), _
            New Column("CareFromDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CareToDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CareVisitsAuthorized", DbType.Double, ColumnProperty.Null), _
            New Column("CareVisitsUsed", DbType.Double, ColumnProperty.Null), _
            New Column("CareVisitsRemaining", DbType.Double, ColumnProperty.Null), _
            New Column("CareActiveInd", DbType.Single, ColumnProperty.Null), _
            New Column("CareAuthorizationNumber", DbType.String, 255, ColumnProperty.Null), _
            New Column("CareAuthorizationDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("CareNotes", DbType.String, 4000, ColumnProperty.Null), _
            New Column("CareIncludeAllProcInd", DbType.Single, ColumnProperty.Null), _
            New Column("CareCommaDelimProvIds", DbType.String, 255, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' CareId is the value ContractProcedures.CareId repeats. Deleting a contract leaves its
        ' procedure rows behind unless the deleting code removes them.
        Database.AddPrimaryKey("PK_ClientManagedCareContracts", "ClientManagedCareContracts", "CareId")

        ' ContractProcedures lists procedures per contract (CareId and ProcId) with a Single
        ' CoprIncludeInd. It sits beside the contract's own CareIncludeAllProcInd flag. No unique
        ' constraint covers CareId and ProcId, so one procedure can be listed twice for the same
        ' contract.
        Database.AddTable("ContractProcedures", _
            New Column("CoprId", DbType.Int32, ColumnProperty.Identity), _
            New Column("CareId", DbType.Int32, ColumnProperty.Null), _
            New Column("ProcId", DbType.Int32, ColumnProperty.Null), _
            New Column("CoprIncludeInd", DbType.Single, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' CoprId is the only key, so removing a procedure from a contract has to find the row
        ' through CareId and ProcId.
        Database.AddPrimaryKey("PK_ContractProcedures", "ContractProcedures", "CoprId")

        ' ClientChargeDistributions has the term columns of CtrnChargeDistributions (percent due,
        ' fixed amount, adjustment, type, PartId and CPolId) but hangs off a client through ClntId
        ' instead of a transaction. It has no NetDue, AmountPaid or AmountDue columns. CDisType is
        ' nullable here, unlike CCDiType. Nothing in this schema copies these rows into
        ' CtrnChargeDistributions.
        Database.AddTable("ClientChargeDistributions", _
            New Column("CDisId", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClntId", DbType.Int32, ColumnProperty.Null), _
            New Column("PartId", DbType.Int32, ColumnProperty.Null), _
            New Column("CPolId", DbType.Int32, ColumnProperty.Null), _
            New Column("CDisPercentDue", DbType.Single, ColumnProperty.Null), _
            New Column("CDisFixedAmount", DbType.Currency, ColumnProperty.Null), _
            New Column("CDisAdjustment", DbType.Currency, ColumnProperty.Null), _
            New Column("CDisType", DbType.Int16, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' CDisId is the only key. A client can hold any number of distribution rows, and no
        ' constraint makes their percentages add up to anything.
        Database.AddPrimaryKey("PK_ClientChargeDistributions", "ClientChargeDistributions", "CDisId")

        ' LookID is no identity: script1000 inserts rows with fixed LookIDs.
        Database.AddTable("LookupValues", _
            New Column("LookId", DbType.Int32), _
            New Column("LookCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("LookSort", DbType.Int16, ColumnProperty.Null), _
            New Column("LookName", DbType.String, 255, ColumnProperty.Null))
        ' Because LookId has no identity, every insert must supply it, and reusing a value fails
        ' on this key. The LookId columns elsewhere are mostly Int32 like this one.
        ' ClientInsurancePolicies.LookIdCFIC is Int16 and Clients.LookIdMARS is a string, so a
        ' join on LookIdMARS compares a string with this Int32.
        Database.AddPrimaryKey("PK_LookupValues", "LookupValues", "LookId")

        ' PMetID on PaymentMethods is the value that ClientTransactions.PMetId stores. PMetType is
        ' an Int32 beside the name.
        Database.AddTable("PaymentMethods", _
            New Column("PMetID", DbType.Int32, ColumnProperty.Identity), _
            New Column("PMetName", DbType.String, 255, ColumnProperty.Null), _
            New Column("PMetType", DbType.Int32, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_PaymentMethods", "PaymentMethods", "PMetID")

        ' Users is much narrower than the other tables: UserCode holds 20 characters and each name
        ' 50, so longer values do not fit. UserID is Int32, the same type as the UserIdCreated and
        ' UserIdLastModified columns on most tables, but no constraint ties those columns to it.
        Database.AddTable("Users", _
            New Column("UserID", DbType.Int32, ColumnProperty.Identity), _
            New Column("UserCode", DbType.String, 20, ColumnProperty.Null), _
            New Column("UserLastName", DbType.String, 50, ColumnProperty.Null), _
            New Column("UserFirstName", DbType.String, 50, ColumnProperty.Null))
        ' UserID is an identity, so users are numbered from 1 in insert order.
        Database.AddPrimaryKey("PK_Users", "Users", "UserID")

        ' One row per setting, read by name.
        Database.AddTable("DefaultFieldValues", _
            New Column("DfltFieldName", DbType.String, 50), _
            New Column("DfltValue", DbType.String, 255, ColumnProperty.Null))
        ' This is the Version row that later scripts update. The table has no key, so a second
        ' Version row would be accepted, and an update such as script1108's would then change both
        ' copies. The value is stored as text, so comparing it as text puts '1108' before '900',
        ' because '1' sorts before '9'. Code comparing versions has to convert the value to a
        ' number first.
        Database.ExecuteNonQuery("insert into DefaultFieldValues (DfltFieldName, DfltValue) values ('Version', '900')")
    End Sub

    ''' <summary>
    ''' Down drops all 26 tables in the order Up created them, which discards every row they hold.
    ''' Up adds no foreign keys between them, so that order works for dropping too. Unlike
    ''' script1108's Down, this method does not update the Version row, because DefaultFieldValues
    ''' itself is dropped.
    ''' </summary>
    Public Overrides Sub Down()
        Database.RemoveTable("Company")
        ' Dropping Clients also discards its identity counter, so running Up again numbers ClntId
        ' from 1.
        Database.RemoveTable("Clients")
        Database.RemoveTable("ClientTransactions")
        Database.RemoveTable("CtrnChargeDistributions")
        Database.RemoveTable("PaymentAllocations")
        Database.RemoveTable("ClientInsurancePolicies")
        Database.RemoveTable("ClientParties")
        Database.RemoveTable("PartyRoles")
        Database.RemoveTable("InsuranceCompanies")
        Database.RemoveTable("InsrHCFAOverrides")
        Database.RemoveTable("HCFAFields")
        Database.RemoveTable("Providers")
        Database.RemoveTable("ProviderInsuranceIDs")
        Database.RemoveTable("TransactionCodes")
        Database.RemoveTable("ProcedureCodes")
        Database.RemoveTable("PlaceOfServiceCodes")
        Database.RemoveTable("TypeOfServiceCodes")
        Database.RemoveTable("Diagnosis")
        Database.RemoveTable("ClientDiagnosis")
        Database.RemoveTable("ClientManagedCareContracts")
        Database.RemoveTable("ContractProcedures")
        Database.RemoveTable("ClientChargeDistributions")
        ' The fixed LookIds go with the table. Running Up again leaves LookupValues empty until
        ' rows are inserted again.
        Database.RemoveTable("LookupValues")
        Database.RemoveTable("PaymentMethods")
        Database.RemoveTable("Users")
        ' DefaultFieldValues is dropped last, and the Version row and any other settings go with
        ' it. After Down, no Version value is left to read.
        Database.RemoveTable("DefaultFieldValues")
    End Sub

End Class
