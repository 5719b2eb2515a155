Imports Migrator.Framework

''' <summary>
''' Objects the programs use that no earlier script creates: the ICD-10 diagnosis codes 5 to 12 and the
''' later claim columns, the paper-form offsets (CMS15000212), the claim filing history, the card
''' transactions, the views behind the remit and first-payment models, and the UseICD10 setting.
''' </summary>
<Migration(1107)> Public Class script1107 : Inherits Migration

    ''' <summary>
    ''' Up only adds columns, tables, views and one setting row, so it changes no existing data.
    ''' Every new column allows NULL, so rows already in these tables simply read NULL in them and
    ''' no default value is needed. The version row is updated last, after the other steps have run.
    ''' </summary>
    Public Overrides Sub Up()
        Database.AddColumn("Company", "CompOrgTaxonomy", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("Company", "CompCLIA", DbType.String, 50, ColumnProperty.Null)

        ' Clients and ClientTransactions each get their own additional-claim-info column of the
        ' same width, 50.
        Database.AddColumn("Clients", "Clnt19AdditionalClaimInfo", DbType.String, 50, ColumnProperty.Null)

        Database.AddColumn("ClientTransactions", "Ctrn10dClaimsCode", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ClientTransactions", "Ctrn11bOtherClaimID", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ClientTransactions", "Ctrn19AdditionalClaimInfo", DbType.String, 50, ColumnProperty.Null)
        ' isICDBlock12 is a nullable Boolean, so a reader sees three states: true, false and NULL.
        ' NULL is what every existing transaction holds after this step.
        Database.AddColumn("ClientTransactions", "isICDBlock12", DbType.Boolean, ColumnProperty.Null)
        ' The four facility columns and the NPI column are paired by name with the ServiceFacility
        ' columns added to EClaimServiceInfo below. Both sets are 50 characters wide.
        Database.AddColumn("ClientTransactions", "CtrnFacilityOne", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ClientTransactions", "CtrnFacilityTwo", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ClientTransactions", "CtrnFacilityThree", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ClientTransactions", "CtrnFacilityFour", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("ClientTransactions", "CtrnFacilityNPI", DbType.String, 50, ColumnProperty.Null)

        ' LookIdTPOS is a nullable integer, so existing transaction codes hold NULL in it until
        ' they are set.
        Database.AddColumn("TransactionCodes", "tran24Sup", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("TransactionCodes", "LookIdTPOS", DbType.Int32, ColumnProperty.Null)

        ' These two audit columns are nullable, so claims created before this migration keep NULL
        ' for the creating user and the creation date.
        Database.AddColumn("EClaimInterchange", "UserIdCreated", DbType.Int32, ColumnProperty.Null)
        Database.AddColumn("EClaimHeader", "DateCreated", DbType.DateTime, ColumnProperty.Null)

        ' Diagnosis codes 5 to 12 are added with width 10 here and in EClaimServiceInfo, and as
        ' bx21Diag5 to bx21Diag12 in PaperClaimBilling. A value that fits one of these tables
        ' therefore fits the other two.
        Database.AddColumn("EClaimDetails", "DiagnosisCode5", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode6", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode7", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode8", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode9", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode10", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode11", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "DiagnosisCode12", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "CLIAReference", DbType.String, 50, ColumnProperty.Null)
        ' ClaimAmount uses Currency, the same type as the money columns elsewhere in this
        ' document, so amounts copied between them keep their precision.
        Database.AddColumn("EClaimDetails", "ClaimAmount", DbType.Currency, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "ClaimDate", DbType.DateTime, ColumnProperty.Null)

        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode5", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode6", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode7", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode8", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode9", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode10", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode11", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "DiagnosisCode12", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "ServiceFacilityOne", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "ServiceFacilityTwo", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "ServiceFacilityThree", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "ServiceFacilityFour", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("EClaimServiceInfo", "ServiceFacilityNPI", DbType.String, 50, ColumnProperty.Null)

        ' PaperFormType is a plain nullable integer. Nothing here limits it to particular values.
        Database.AddColumn("PaperClaimHeader", "PaperFormType", DbType.Int32, ColumnProperty.Null)
        Database.AddColumn("PaperClaimHeader", "UserIdCreated", DbType.Int32, ColumnProperty.Null)

        Database.AddColumn("PaperClaimBilling", "bx19AdditionalClaimInfo", DbType.String, 50, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag5", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag6", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag7", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag8", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag9", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag10", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag11", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx21Diag12", DbType.String, 10, ColumnProperty.Null)
        ' The three qualifier columns hold at most 3 characters. A longer value is rejected or cut
        ' off by the database, not by this code.
        Database.AddColumn("PaperClaimBilling", "bx14Qualifier", DbType.String, 3, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx15Qualifier", DbType.String, 3, ColumnProperty.Null)
        Database.AddColumn("PaperClaimBilling", "bx17RefQual", DbType.String, 3, ColumnProperty.Null)

        ' One row per paper-form field: its default position and the offset the user saved (CtlName 'GlobalOffset' moves every field).
        Database.AddTable("CMS15000212", _
            New Column("FormItemNo", DbType.Int16, ColumnProperty.Identity), _
            New Column("FormItemName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CtlName", DbType.String, 255, ColumnProperty.Null), _
            New Column("CtlIndex", DbType.Int16, ColumnProperty.Null), _
            New Column("DefaultxPos", DbType.Currency, ColumnProperty.Null), _
            New Column("DefaultyPos", DbType.Currency, ColumnProperty.Null), _
            New Column("Xpos", DbType.Currency, ColumnProperty.Null), _
            New Column("YPos", DbType.Currency, ColumnProperty.Null))
        ' The primary key is placed on the identity column. Down drops the whole table, which also
        ' removes this key, so no separate key removal is needed.
        Database.AddPrimaryKey("PK_CMS15000212", "CMS15000212", "FormItemNo")

        ' One row each time a charge distribution is filed on a claim.
        Database.AddTable("FilingHistory", _
            New Column("FilingHistoryID", DbType.Int32, ColumnProperty.Identity), _
            New Column("CCDiId", DbType.Int32, ColumnProperty.Null), _
            New Column("FilingType", DbType.Byte, ColumnProperty.Null), _
            New Column("FilingDate", DbType.String, 255, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' FilingHistory links to a charge distribution only through the nullable CCDiId column. No
        ' foreign key is created, so the database does not check that the referenced distribution
        ' exists.
        Database.AddPrimaryKey("PK_FilingHistory", "FilingHistory", "FilingHistoryID")

        ' Card payments and refunds sent to the processor, with its answer.
        Database.AddTable("ETransactions", _
            New Column("ETranID", DbType.Int32, ColumnProperty.Identity), _
            New Column("CreditAppliedTo", DbType.Int32, ColumnProperty.Null), _
            New Column("CtrnID", DbType.Int32, ColumnProperty.Null), _
            New Column("AppliedToCtrnID", DbType.Int32, ColumnProperty.Null), _
            New Column("Amount", DbType.Currency, ColumnProperty.Null), _
            New Column("IdentNum", DbType.String, 255, ColumnProperty.Null), _
            New Column("ReqDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("RespDate", DbType.DateTime, ColumnProperty.Null), _
            New Column("AuthCode", DbType.String, 255, ColumnProperty.Null), _
            New Column("RefID", DbType.String, 255, ColumnProperty.Null), _
            New Column("TransFirstUID", DbType.String, 255, ColumnProperty.Null), _
            New Column("RefundTransFirstUID", DbType.String, 255, ColumnProperty.Null), _
            New Column("RespStatus", DbType.String, 255, ColumnProperty.Null), _
            New Column("RespMessage", DbType.String, 255, ColumnProperty.Null), _
            New Column("Name", DbType.String, 255, ColumnProperty.Null), _
            New Column("Address1", DbType.String, 255, ColumnProperty.Null), _
            New Column("Address2", DbType.String, 255, ColumnProperty.Null), _
            New Column("City", DbType.String, 255, ColumnProperty.Null), _
            New Column("State", DbType.String, 255, ColumnProperty.Null), _
            New Column("Zip", DbType.String, 255, ColumnProperty.Null), _
            New Column("PMetType", DbType.Int32, ColumnProperty.Null), _
            New Column("PMetID", DbType.Int32, ColumnProperty.Null), _
            New Column("UserIdCreated", DbType.Int32, ColumnProperty.Null), _
            New Column("DateCreated", DbType.DateTime, ColumnProperty.Null), _
            New Column("UserIdLastModified", DbType.Int32, ColumnProperty.Null), _
            New Column("LastModifiedDate", DbType.DateTime, ColumnProperty.Null))
        ' As with the two tables above, the key goes on the identity column, and Down's
        ' RemoveTable removes the key together with the rows.
        Database.AddPrimaryKey("PK_ETransactions", "ETransactions", "ETranID")

        ' The patient-responsibility (group code PR) adjustments of each remit service line.
        Dim strSQL As String
        ' The inner join and the 'PR' filter give one row per patient-responsibility adjustment,
        ' not one total per line. A line with two PR rows of 10 and 15 appears twice, and a reader
        ' must sum them to get the 25 that sp_835Details computes as @PatResp835. Lines without
        ' any PR adjustment do not appear.
        strSQL = "CREATE VIEW [dbo].[qryRemitAdjPatientResponsibility] AS "
        strSQL += "SELECT dbo.RemitServiceLineDetails.ServiceLineKey, dbo.RemitServiceLineAdjustments.ServiceLineAdjKey, "
        strSQL += "dbo.RemitServiceLineAdjustments.AdjCode_2110_CAS01, dbo.RemitServiceLineAdjustments.AdjReasonCode_2110_CAS02, "
        strSQL += "dbo.RemitServiceLineAdjustments.AdjAmount_2110_CAS03, dbo.RemitServiceLineAdjustments.AdjUnits_2110_CAS04 "
        strSQL += "FROM dbo.RemitServiceLineDetails INNER JOIN "
        strSQL += "dbo.RemitServiceLineAdjustments ON dbo.RemitServiceLineDetails.ServiceLineKey = dbo.RemitServiceLineAdjustments.ServiceLineKey "
        strSQL += "WHERE dbo.RemitServiceLineAdjustments.AdjCode_2110_CAS01 = 'PR'"
        Database.ExecuteNonQuery(strSQL)

        ' The date of the first insurance payment allocated to each charge.
        strSQL = "CREATE VIEW [dbo].[qryFirstInsurancePayment] AS "
        ' MIN over the payment dates returns the earliest payment allocated to any type 1
        ' distribution of the charge. Grouping by the charge's CtrnId gives one row per charge
        ' even when it has several such distributions. Because every join is an inner join, a
        ' charge with no allocation has no row at all, not a NULL date.
        strSQL += "SELECT dbo.CtrnChargeDistributions.CtrnId AS CtrnIdCharge, MIN(Pay.CtrnDate) AS CtrnInsrPaidPrimeDate "
        strSQL += "FROM dbo.CtrnChargeDistributions INNER JOIN "
        strSQL += "dbo.PaymentAllocations ON dbo.CtrnChargeDistributions.CCDiId = dbo.PaymentAllocations.CCDiId INNER JOIN "
        strSQL += "dbo.ClientTransactions AS Pay ON dbo.PaymentAllocations.CtrnId = Pay.CtrnId "
        strSQL += "WHERE dbo.CtrnChargeDistributions.CCDiType = 1 "
        strSQL += "GROUP BY dbo.CtrnChargeDistributions.CtrnId"
        Database.ExecuteNonQuery(strSQL)

        ' An INSERT is used because no earlier script creates this row. Running it again would add
        ' a second UseICD10 row rather than change the first one.
        Database.ExecuteNonQuery("Insert Into DefaultFieldValues (DfltFieldName, DfltValue) Values('UseICD10', '1')")

        ' Writing 1107 as the last step means the stored version moves forward only after every
        ' earlier statement in Up has been executed.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1107' where DfltFieldName='Version'")
    End Sub

    ''' <summary>
    ''' Down undoes Up in reverse groups: first the setting, then the two views, then the three new
    ''' tables, then the added columns. The data held in any of these objects is lost and does not
    ''' come back if Up runs again.
    ''' </summary>
    Public Overrides Sub Down()
        ' The DELETE matches by name, so it removes every UseICD10 row, including any duplicates.
        Database.ExecuteNonQuery("Delete from DefaultFieldValues Where DfltFieldName='UseICD10'")
        Database.ExecuteNonQuery("Drop View dbo.qryFirstInsurancePayment")
        Database.ExecuteNonQuery("Drop View dbo.qryRemitAdjPatientResponsibility")
        ' Removing each table also drops its rows and its primary key in one step.
        Database.RemoveTable("ETransactions")
        Database.RemoveTable("FilingHistory")
        Database.RemoveTable("CMS15000212")

        ' Each column is removed one at a time, mirroring the AddColumn calls in Up. Any values
        ' stored in them since the upgrade are discarded.
        Database.RemoveColumn("Company", "CompOrgTaxonomy")
        Database.RemoveColumn("Company", "CompCLIA")

        Database.RemoveColumn("Clients", "Clnt19AdditionalClaimInfo")

        Database.RemoveColumn("ClientTransactions", "Ctrn10dClaimsCode")
        Database.RemoveColumn("ClientTransactions", "Ctrn11bOtherClaimID")
        Database.RemoveColumn("ClientTransactions", "Ctrn19AdditionalClaimInfo")
        Database.RemoveColumn("ClientTransactions", "isICDBlock12")
        Database.RemoveColumn("ClientTransactions", "CtrnFacilityOne")
        Database.RemoveColumn("ClientTransactions", "CtrnFacilityTwo")
        Database.RemoveColumn("ClientTransactions", "CtrnFacilityThree")
        Database.RemoveColumn("ClientTransactions", "CtrnFacilityFour")
        Database.RemoveColumn("ClientTransactions", "CtrnFacilityNPI")

        Database.RemoveColumn("TransactionCodes", "tran24Sup")
        Database.RemoveColumn("TransactionCodes", "LookIdTPOS")

        Database.RemoveColumn("EClaimInterchange", "UserIdCreated")
        Database.RemoveColumn("EClaimHeader", "DateCreated")

        ' Removing diagnosis codes 5 to 12 leaves only the columns that existed before this
        ' migration. Claims that used more codes lose the extra ones.
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode5")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode6")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode7")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode8")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode9")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode10")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode11")
        Database.RemoveColumn("EClaimDetails", "DiagnosisCode12")
        Database.RemoveColumn("EClaimDetails", "CLIAReference")
        Database.RemoveColumn("EClaimDetails", "ClaimAmount")
        Database.RemoveColumn("EClaimDetails", "ClaimDate")

        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode5")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode6")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode7")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode8")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode9")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode10")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode11")
        Database.RemoveColumn("EClaimServiceInfo", "DiagnosisCode12")
        Database.RemoveColumn("EClaimServiceInfo", "ServiceFacilityOne")
        Database.RemoveColumn("EClaimServiceInfo", "ServiceFacilityTwo")
        Database.RemoveColumn("EClaimServiceInfo", "ServiceFacilityThree")
        Database.RemoveColumn("EClaimServiceInfo", "ServiceFacilityFour")
        Database.RemoveColumn("EClaimServiceInfo", "ServiceFacilityNPI")

        Database.RemoveColumn("PaperClaimHeader", "PaperFormType")
        Database.RemoveColumn("PaperClaimHeader", "UserIdCreated")

        Database.RemoveColumn("PaperClaimBilling", "bx19AdditionalClaimInfo")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag5")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag6")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag7")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag8")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag9")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag10")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag11")
        Database.RemoveColumn("PaperClaimBilling", "bx21Diag12")
        Database.RemoveColumn("PaperClaimBilling", "bx14Qualifier")
        Database.RemoveColumn("PaperClaimBilling", "bx15Qualifier")
        Database.RemoveColumn("PaperClaimBilling", "bx17RefQual")

        ' Down finishes by setting the stored version back to 1106, the version in place before
        ' this migration.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1106' where DfltFieldName='Version'")
    End Sub

End Class
