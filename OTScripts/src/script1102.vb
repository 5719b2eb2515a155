'  File Name: 1102.vb
'   Description: Here is a complete change history of this file:
' 3/13/2010	                 Two insurances cause 835 problem
' 4/3/2010                   Self service insurance changes.
' 
Imports Migrator.Framework

''' <summary>
''' Migration 1102 redefines two existing 835 remittance procedures with ALTER, so both must already
''' exist; it moves the Version value to 1102, and Down only moves it back to 1101, leaving the new
''' procedure bodies in place.
''' </summary>
<Migration(1102)> Public Class script1102 : Inherits Migration


    Public Overrides Sub Up()
        Dim strSQL As String
        ' sp_835Details returns one row setting the values of one 835 service line, held in the
        ' variables ending in 835, beside the matching transaction and charge distribution values,
        ' held in those ending in OT, found through the line's item control number.
        strSQL = "ALTER PROCEDURE [dbo].[sp_835Details] "
        strSQL = strSQL & "@ServiceLineKey int AS BEGIN SET NOCOUNT ON; "
        strSQL = strSQL & "Declare @ServiceDate835 datetime "
        strSQL = strSQL & "Declare @ProcedureCode835 varchar(50) "
        strSQL = strSQL & "Declare @PatientName835 varchar(210) "
        strSQL = strSQL & "Declare @ChargeAmt835 money "
        strSQL = strSQL & "Declare @AllowedAmt835 money "
        strSQL = strSQL & "Declare @LinePayAmt835 money "
        strSQL = strSQL & "Declare @AdjustAmt835 money "
        strSQL = strSQL & "Declare @PatResp835 money "
        strSQL = strSQL & "Declare @CCDiID int "
        strSQL = strSQL & "Declare @CTrnID int "
        strSQL = strSQL & "Declare @ServiceDateOT datetime "
        strSQL = strSQL & "Declare @ProcedureCodeOT varchar(10) "
        strSQL = strSQL & "Declare @PatientNameOT varchar(50) "
        strSQL = strSQL & "Declare @AllowedFeeOT money "
        strSQL = strSQL & "Declare @PatRespOT money "
        strSQL = strSQL & "Declare @PrimaryInsOT money "
        strSQL = strSQL & "Declare @SecondaryInsOT money "
        strSQL = strSQL & "Declare @OtherPartyOT money "
        ' The service date is the line's own date when present, else the claim start date; because
        ' the WHERE requires an amount row with code 'B6', a line without one matches nothing, so
        ' every 835 value and @CCDiID stay NULL and the transaction lookups below are skipped.
        strSQL = strSQL & "SELECT @ServiceDate835 = case when dbo.RemitServiceLineDetails.ServiceSingleDate_2110_DTM02 is null "
        strSQL = strSQL & "then dbo.RemitClaimDetails.ClaimStartDate_2100_DTM02 else dbo.RemitServiceLineDetails.ServiceSingleDate_2110_DTM02 end, "
        strSQL = strSQL & "@ProcedureCode835 = dbo.RemitServiceLineDetails.ProcedureCode_2110_SVC01, @PatientName835 = dbo.RemitClaimDetails.PatFirstName_2100_NM104 + ' ' + dbo.RemitClaimDetails.PatLastName_2100_NM103, "
        strSQL = strSQL & "@ChargeAmt835 = dbo.RemitServiceLineDetails.LineChargeAmount_2110_SVC02, @AllowedAmt835 = dbo.RemitServiceLineAmounts.AmtAmount_2110_AMT02, "
        ' @CCDiID takes the line item control number, which the later lookups use as the charge
        ' distribution id.
        strSQL = strSQL & "@LinePayAmt835 = dbo.RemitServiceLineDetails.LinePaymentAmount_2110_SVC03, @CCDiID = dbo.RemitServiceLineDetails.LineItemControlNum_2110_REF02 FROM dbo.RemitServiceLineDetails "
        strSQL = strSQL & "LEFT OUTER JOIN dbo.RemitServiceLineAmounts ON dbo.RemitServiceLineDetails.ServiceLineKey = dbo.RemitServiceLineAmounts.ServiceLineKey LEFT OUTER JOIN dbo.RemitClaimDetails ON dbo.RemitServiceLineDetails.ClaimDetailsKey = dbo.RemitClaimDetails.ClaimDetailsKey "
        strSQL = strSQL & "WHERE (dbo.RemitServiceLineAmounts.AmtCode_2110_AMT01 = 'B6') AND (dbo.RemitServiceLineDetails.ServiceLineKey = @ServiceLineKey) "
        ' @AdjustAmt835 sums every adjustment on the line and @PatResp835 only the 'PR' group,
        ' e.g. adjustments of 20 under CO and 15 under PR give 35 and 15; with no adjustment rows
        ' the SELECT assigns nothing and the variable stays NULL.
        strSQL = strSQL & "SELECT @AdjustAmt835 = SUM(AdjAmount_2110_CAS03) FROM dbo.RemitServiceLineAdjustments GROUP BY ServiceLineKey HAVING "
        strSQL = strSQL & "(ServiceLineKey = @ServiceLineKey) SELECT @PatResp835 = SUM(AdjAmount_2110_CAS03) FROM dbo.RemitServiceLineAdjustments "
        strSQL = strSQL & "GROUP BY ServiceLineKey,AdjCode_2110_CAS01 HAVING (ServiceLineKey = @ServiceLineKey and AdjCode_2110_CAS01 = 'PR') if not @CCDiID is null "
        ' This block runs only when the control number was found: it loads the transaction behind
        ' that distribution, then reads its primary, secondary, self and other-party shares by the
        ' transaction id @CTrnID.
        strSQL = strSQL & "Begin SELECT @ProcedureCodeOT = dbo.TransactionCodes.TranName, @ServiceDateOT = dbo.ClientTransactions.CtrnDate, "
        ' @AllowedFeeOT treats a missing amount or fee adjustment as 0, so an amount of 100 with
        ' adjustment -20 gives 80, and with no adjustment gives 100.
        strSQL = strSQL & "@PatientNameOT = dbo.Clients.ClntFirstName + ' ' + dbo.Clients.ClntLastName, @AllowedFeeOT =  isnull(dbo.ClientTransactions.CtrnAmount,0) + isnull(dbo.ClientTransactions.CtrnFeeAdjustment,0), "
        strSQL = strSQL & "@CTrnID= dbo.CtrnChargeDistributions.CtrnId FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions ON "
        strSQL = strSQL & "dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId "
        strSQL = strSQL & "LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        strSQL = strSQL & "WHERE (CCDiId = @CCDiID) "
        ' The primary and secondary shares come from any distribution of the whole transaction
        ' whose policy type is 'P' or 'S'; if several match, the SELECT assigns row by row and the
        ' variable keeps whichever row is processed last.
        strSQL = strSQL & "SELECT @PrimaryInsOT = dbo.CtrnChargeDistributions.CCDiAmountDue FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions ON "
        strSQL = strSQL & "dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId "
        strSQL = strSQL & "LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId "
        strSQL = strSQL & "ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        strSQL = strSQL & "WHERE (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.ClientInsurancePolicies.CPolType = 'P') "
        strSQL = strSQL & "SELECT @SecondaryInsOT = dbo.CtrnChargeDistributions.CCDiAmountDue FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions "
        strSQL = strSQL & "ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = "
        strSQL = strSQL & "dbo.TransactionCodes.TranId LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions "
        strSQL = strSQL & "ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        strSQL = strSQL & "WHERE (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.ClientInsurancePolicies.CPolType = 'S') "
        ' The client's own share is read from CCDiFixedAmount of the type 0 distribution rather
        ' than from its amount due.
        strSQL = strSQL & "SELECT @PatRespOT = dbo.CtrnChargeDistributions.CCDiFixedAmount FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions ON "
        strSQL = strSQL & "dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON "
        strSQL = strSQL & "dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON "
        strSQL = strSQL & "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId WHERE (dbo.ClientTransactions.CtrnId = @CTrnID) AND "
        strSQL = strSQL & "(dbo.CtrnChargeDistributions.CCDiType = 0) "
        ' Other-party shares are distributions with a PartId above 0 and no policy, where a CPolId
        ' of 0 counts the same as NULL.
        strSQL = strSQL & "SELECT @OtherPartyOT = dbo.CtrnChargeDistributions.CCDiAmountDue FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions "
        strSQL = strSQL & "ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = "
        strSQL = strSQL & "dbo.TransactionCodes.TranId LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions "
        strSQL = strSQL & "ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        strSQL = strSQL & "WHERE (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.CtrnChargeDistributions.PartId > 0) AND "
        strSQL = strSQL & "(dbo.CtrnChargeDistributions.CPolId IS NULL OR dbo.CtrnChargeDistributions.CPolId = 0) End "
        ' This final SELECT always returns one row; the OT amounts are wrapped in ISNULL so a
        ' missing share reads 0, while the 835 columns and the OT date, code and name may be NULL.
        strSQL = strSQL & "Select @ServiceDate835 as ServiceDate835, @ProcedureCode835 as ProcedureCode835, @PatientName835 as PatientName835, @ChargeAmt835 as ChargeAmt835, @AllowedAmt835 as AllowedAmt835, @LinePayAmt835 as LinePayAmt835, @AdjustAmt835 as AdjustAmt835, @PatResp835 as PatResp835, @ServiceDateOT as ServiceDateOT, @ProcedureCodeOT as ProcedureCodeOT, @PatientNameOT as PatientNameOT, isnull(@AllowedFeeOT,0) as AllowedFeeOT, isnull(@PatRespOT,0) as PatRespOT, isnull(@PrimaryInsOT,0) as PrimaryInsOT, isnull(@SecondaryInsOT,0) as SecondaryInsOT, isnull(@OtherPartyOT,0) as OtherPartyOT End"
        Database.ExecuteNonQuery(strSQL)

		
		' sp_835ValidityChecks gathers, for one service line, remittance values and the matching
		' transaction values into a single row.
		strSQL = "ALTER PROCEDURE [dbo].[sp_835ValidityChecks] @ServiceLineKey int AS BEGIN SET NOCOUNT ON; "
        strSQL = strSQL & "Declare @LineItemControlNum varchar(50) "
        strSQL = strSQL & "Declare @PatControlNum varchar(50) "
        strSQL = strSQL & "Declare @LinePaymentAmount money "
        strSQL = strSQL & "Declare @CtrnID int "
        strSQL = strSQL & "Declare @ClntID int "
        strSQL = strSQL & "Declare @AdjAmount money "
        strSQL = strSQL & "Declare @CCDiIDNetDue money "
        strSQL = strSQL & "Declare @TranID int "
        strSQL = strSQL & "Declare @AllowedAmt835 money "
        strSQL = strSQL & "Declare @OTAllowedAmt money "
        strSQL = strSQL & "Declare @PrimaryInsOT money "
        strSQL = strSQL & "Declare @SecondaryInsOT money "
        strSQL = strSQL & "Declare @CPolType varchar(1) "
        ' The outer joins start from the claim, so the line is found even when its control number
        ' matches no distribution; then @CtrnID and @ClntID are NULL and @OTAllowedAmt is 0 + 0 =
        ' 0 rather than NULL.
        strSQL = strSQL & "SELECT @LineItemControlNum = dbo.RemitServiceLineDetails.LineItemControlNum_2110_REF02, "
        strSQL = strSQL & "@PatControlNum = dbo.RemitClaimDetails.PatControlNum_2100_CLP01, @LinePaymentAmount = dbo.RemitServiceLineDetails.LinePaymentAmount_2110_SVC03, "
        strSQL = strSQL & "@CtrnID = dbo.CtrnChargeDistributions.CtrnId, @ClntID = dbo.ClientTransactions.ClntId, @OTAllowedAmt = isnull(ClientTransactions.CtrnAmount,0) + isnull(ClientTransactions.ctrnFeeAdjustment,0) "
        strSQL = strSQL & "FROM dbo.ClientTransactions RIGHT OUTER JOIN dbo.RemitClaimDetails LEFT OUTER JOIN dbo.RemitServiceLineDetails LEFT OUTER JOIN "
        strSQL = strSQL & "dbo.CtrnChargeDistributions ON dbo.RemitServiceLineDetails.LineItemControlNum_2110_REF02 = dbo.CtrnChargeDistributions.CCDiId ON "
        strSQL = strSQL & "dbo.RemitClaimDetails.ClaimDetailsKey = dbo.RemitServiceLineDetails.ClaimDetailsKey ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        strSQL = strSQL & "WHERE (dbo.RemitServiceLineDetails.ServiceLineKey = @ServiceLineKey) "
        ' @AdjAmount holds only the 'PR' group total here, not all adjustments as in
        ' sp_835Details; with no PR rows it stays NULL.
        strSQL = strSQL & "SELECT @AdjAmount = SUM(AdjAmount_2110_CAS03) FROM dbo.RemitServiceLineAdjustments "
        strSQL = strSQL & "GROUP BY ServiceLineKey,AdjCode_2110_CAS01 HAVING (ServiceLineKey = @ServiceLineKey and AdjCode_2110_CAS01 = 'PR') "
        ' @CCDiIDNetDue reads the type 0 distribution's fixed amount for the transaction; when
        ' @CtrnID is NULL the comparison matches no row and it stays NULL.
        strSQL = strSQL & "SELECT @CCDiIDNetDue = CCDiFixedAmount FROM dbo.CtrnChargeDistributions WHERE  CCDiType=0 and CtrnID=@CtrnID "
        ' @TranID is the transaction code named 'Payment' and does not depend on the service line.
        strSQL = strSQL & "SELECT @TranID = TranId FROM dbo.TransactionCodes "
        strSQL = strSQL & "WHERE (TranName = 'Payment') "
        ' The allowed amount is read in its own query, so a missing 'B6' row leaves just
        ' @AllowedAmt835 NULL instead of emptying the whole lookup as in sp_835Details.
        strSQL = strSQL & "Select @AllowedAmt835 = AmtAmount_2110_AMT02 From dbo.RemitServiceLineAmounts Where (ServiceLineKey= @ServiceLineKey and AmtCode_2110_AMT01 = 'B6') "
        ' The primary, secondary and policy type lookups are keyed by the distribution named on
        ' the line, not by its transaction, so other distributions of the same transaction are not
        ' consulted; a distribution without a policy leaves all three NULL.
        strSQL = strSQL & "SELECT @PrimaryInsOT = dbo.CtrnChargeDistributions.CCDiAmountDue FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId WHERE (dbo.CtrnChargeDistributions.CCDiId = @LineItemControlNum ) AND (dbo.ClientInsurancePolicies.CPolType = 'P') "
        strSQL = strSQL & "SELECT @SecondaryInsOT = dbo.CtrnChargeDistributions.CCDiAmountDue FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId WHERE (dbo.CtrnChargeDistributions.CCDiId = @LineItemControlNum ) AND (dbo.ClientInsurancePolicies.CPolType = 'S') "
        strSQL = strSQL & "SELECT @CPolType = dbo.ClientInsurancePolicies.CPolType FROM dbo.Clients RIGHT OUTER JOIN dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN dbo.ClientInsurancePolicies RIGHT OUTER JOIN dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId WHERE (dbo.CtrnChargeDistributions.CCDiId = @LineItemControlNum ) "
        strSQL = strSQL & "Select @LineItemControlNum as LineItemControlNum, @PatControlNum as PatControlNum, @LinePaymentAmount as LinePaymentAmount, "
        strSQL = strSQL & "@CtrnID as CtrnID, @ClntID as ClntID, @AdjAmount as AdjAmount, @CCDiIDNetDue as CCDiIDNetDue, @TranID as TranID,@AllowedAmt835 as AllowedAmt835,@OTAllowedAmt as OTAllowedAmt, "
        ' The secondary amount is returned under the column name SecondaryIns, which is the name
        ' callers must read.
        strSQL = strSQL & "@PrimaryInsOT as PrimaryInsOT,@SecondaryInsOT as SecondaryIns,@CPolType as CPolType END"
        Database.ExecuteNonQuery(strSQL)
		
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1102' where DfltFieldName='Version'")


    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1101' where DfltFieldName='Version'")
    End Sub

End Class
