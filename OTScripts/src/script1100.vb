' Database migration 1100. Up seeds several DefaultFieldValues keys, adds an email column to
' Company, creates three stored procedures and creates nine Remit tables that hold parsed
' remittance data. It then links CtrnChargeDistributions to remittance service lines and finally
' sets the Version row to '1100'. Down reverses these steps and sets Version back to '1007'. The
' procedures read the Remit tables together with ClientTransactions and CtrnChargeDistributions,
' but Up creates them before those tables exist. SQL Server's deferred name resolution allows a
' procedure to be created against tables that do not exist yet.
Imports Migrator.Framework


''' <summary>
''' The Migration attribute gives this step the number 1100, which the framework uses to place it
''' among other migrations. Up and Down both work through the inherited Database object.
''' </summary>
<Migration(1100)> Public Class script1100 : Inherits Migration
    ''' <summary>
    ''' Runs in a fixed order: settings rows and the Company column, then the three CREATE PROCEDURE
    ''' batches, then the Remit tables with their keys and defaults, then the new
    ''' CtrnChargeDistributions column. The Version stamp comes last, so the stored version only
    ''' advances after every earlier statement has run without throwing.
    ''' </summary>
    Public Overrides Sub Up()
        ' Seeds File4010 with 0. Down removes it by the same DfltFieldName, so the name must stay
        ' identical in both methods.
        Database.ExecuteNonQuery("Insert into DefaultFieldValues (DfltFieldName,DfltValue) values ('File4010',0)")
        ' The column is nullable, so existing Company rows need no value. DbType.String with
        ' length 100 yields a 100-character string column.
        Database.AddColumn("Company", "CompEmail", DbType.String, 100, ColumnProperty.Null)
        ' Each of the four SMTP keys gets a row with an empty value. Down deletes exactly these
        ' four names, so any key added here must also be deleted there.
        Database.ExecuteNonQuery("Insert Into DefaultFieldValues (DfltFieldName, DfltValue) Values('SMTPServer', '')")
        Database.ExecuteNonQuery("Insert Into DefaultFieldValues (DfltFieldName, DfltValue) Values('SMTPUser', '')")
        Database.ExecuteNonQuery("Insert Into DefaultFieldValues (DfltFieldName, DfltValue) Values('SMTPPW', '')")
        Database.ExecuteNonQuery("Insert Into DefaultFieldValues (DfltFieldName, DfltValue) Values('SMTPPort', '')")

        ' The whole procedure is built as one string and sent as its own batch, because SQL Server
        ' requires CREATE PROCEDURE to be the first statement in a batch. Every fragment ends with
        ' a space; without it, tokens such as Money and Declare would run together and break the
        ' SQL. The procedure takes a client id and a policy id and returns one row of four
        ' balances.
        Dim stmt As String = "CREATE PROCEDURE [dbo].[sp_CalcBalanceForward] "
        stmt += "@ClntID int,@CPolID int "
        stmt += "AS "
        stmt += "BEGIN "
        ' SET NOCOUNT ON suppresses the row-count messages from the intermediate SELECTs, so a
        ' caller reading the result sees only the final SELECT.
        stmt += "SET NOCOUNT ON; "
        stmt += "Declare @BalanceForward Money "
        stmt += "Declare @CurrentBalance Money "
        stmt += "Declare @Charges Money "
        stmt += "Declare @Payments Money "
        stmt += "Declare @PortionBalance Money "
        stmt += "Declare @PaymentsIns Money "
        stmt += "Declare @ChargesIns Money "
        stmt += "Declare @PortionBalanceIns Money "
        ' Balance forward covers the client's transactions whose CtrnStatus is 'H'. Each row adds
        ' its amount, its fee adjustment and its distribution adjustment, with the two adjustments
        ' treated as 0 when NULL. Example: amount 100, fee adjustment -20 and adjustment NULL give
        ' 80 for that row. CtrnAmount itself has no CASE, so a row with a NULL amount yields NULL
        ' and SUM skips that row.
        stmt += "Select @BalanceForward = Sum(CtrnAmount + (CASE WHEN CtrnFeeAdjustment Is Null THEN 0 ELSE CtrnFeeAdjustment END) + (CASE WHEN CtrnSumOfCCDIAdjustment Is Null THEN 0 ELSE CtrnSumOfCCDIAdjustment END)) "
        stmt += "from ClientTransactions "
        stmt += "where ClntId = @ClntID "
        stmt += "and CtrnStatus = 'H' "
        ' Current balance uses the same three-part sum over all of the client's transactions,
        ' whatever their status, with every part NULL-guarded. If the client has no rows, SUM
        ' returns NULL and that NULL reaches the output unchanged.
        stmt += "SELECT @CurrentBalance = SUM((CASE WHEN CtrnAmount IS NULL THEN 0 ELSE CtrnAmount END) + (CASE WHEN CtrnFeeAdjustment IS NULL THEN 0 ELSE CtrnFeeAdjustment END) + (CASE WHEN CtrnSumOfCCDiAdjustment IS NULL THEN 0 ELSE CtrnSumOfCCDiAdjustment END)) "
        stmt += "FROM ClientTransactions "
        stmt += "WHERE ClntId = @ClntID "
        ' Portion charges are the net due of CCDiType 0 distributions on the client's transactions
        ' dated before getDate(). getDate includes the time of day, so rows dated after the
        ' current server time are left out.
        stmt += "SELECT @Charges = SUM(CCDiNetDue) "
        stmt += "FROM ClientTransactions As Ctrn INNER JOIN CtrnChargeDistributions As CCDi ON Ctrn.CtrnId = CCDi.CtrnId "
        stmt += "WHERE Ctrn.ClntId = @ClntID "
        stmt += "AND CCDi.CCDiType = 0 "
        stmt += "and CtrnDate < getDate() "
        stmt += "SELECT @Payments = SUM(CtrnAmount) "
        stmt += "FROM ClientTransactions "
        stmt += "WHERE ClntId = @ClntID "
        stmt += "AND CtrnRoleType = 0 "
        stmt += "and CtrnDate < getDate() "
        ' isnull turns a missing total into 0. A client with charges 150 and no payment rows
        ' therefore gets PortionBalance 150 rather than NULL.
        stmt += "set @PortionBalance = isnull(@Charges,0) + isnull(@Payments,0) "
        ' The second portion repeats the same pattern with CCDiType 1 and CtrnRoleType 1 and is
        ' limited to the policy passed in @CPolID. The distribution's CPolId filters the charges,
        ' while the transaction's own CPolId filters the payments.
        stmt += "SELECT @ChargesIns = SUM(CCDiNetDue) "
        stmt += "FROM ClientTransactions As Ctrn INNER JOIN CtrnChargeDistributions As CCDi ON Ctrn.CtrnId = CCDi.CtrnId "
        stmt += "WHERE Ctrn.ClntId = @ClntID "
        stmt += "AND CCDi.CCDiType = 1 "
        stmt += "and CtrnDate < getDate() "
        stmt += "AND CCDi.CPolId = @CPolID "
        stmt += "SELECT @PaymentsIns = SUM(CtrnAmount) "
        stmt += "FROM ClientTransactions "
        stmt += "WHERE ClntId = @ClntID "
        stmt += "AND CtrnRoleType = 1 "
        stmt += "and CtrnDate < getDate() "
        stmt += "AND CPolId = @CPolID "
        stmt += "set @PortionBalanceIns = isnull(@ChargesIns,0) + isnull(@PaymentsIns,0) "
        ' Returns exactly one row whatever the data. FwdBalance and CurrentBalance can be NULL
        ' when no rows matched, while the two portion values are never NULL because of the isnull
        ' calls.
        stmt += "Select @BalanceForward as FwdBalance,@CurrentBalance as CurrentBalance,@PortionBalance as PortionBalance,@PortionBalanceIns as PortionBalanceIns "
        stmt += "End"
        ' Runs the CREATE. If a procedure with this name already exists, the statement throws and
        ' Up stops before any later step.
        Database.ExecuteNonQuery(stmt)

        ' sp_835Details takes one ServiceLineKey and returns a single row. It pairs what the
        ' remittance tables hold for that line (the 835 columns) with what the local ledger holds
        ' for the charge distribution the line names (the OT columns).
        Dim stmt1 As String = "CREATE PROCEDURE [dbo].[sp_835Details] "
        stmt1 += "@ServiceLineKey int AS "
        stmt1 += "BEGIN "
        stmt1 += "SET NOCOUNT ON; "
        stmt1 += "Declare @ServiceDate835 datetime "
        stmt1 += "Declare @ProcedureCode835 varchar(50) "
        stmt1 += "Declare @PatientName835 varchar(210) "
        stmt1 += "Declare @ChargeAmt835 money "
        stmt1 += "Declare @AllowedAmt835 money "
        stmt1 += "Declare @LinePayAmt835 money "
        stmt1 += "Declare @AdjustAmt835 money "
        stmt1 += "Declare @PatResp835 money "
        stmt1 += "Declare @CCDiID int "
        stmt1 += "Declare @CTrnID int "
        stmt1 += "Declare @ServiceDateOT datetime "
        stmt1 += "Declare @ProcedureCodeOT varchar(10) "
        stmt1 += "Declare @PatientNameOT varchar(50) "
        stmt1 += "Declare @AllowedFeeOT money "
        stmt1 += "Declare @PatRespOT money "
        stmt1 += "Declare @PrimaryInsOT money "
        stmt1 += "Declare @SecondaryInsOT money "
        stmt1 += "Declare @OtherPartyOT money "
        ' When a service line has no single service date, the claim's start date is used instead.
        ' The variables are assigned by a SELECT, so if no row matches they all stay NULL. If
        ' several rows match, the variables keep values from one of them, with no defined order.
        stmt1 += "SELECT @ServiceDate835 = case when dbo.RemitServiceLineDetails.ServiceSingleDate_2110_DTM02 is null then dbo.RemitClaimDetails.ClaimStartDate_2100_DTM02 else dbo.RemitServiceLineDetails.ServiceSingleDate_2110_DTM02 end, "
        stmt1 += "@ProcedureCode835 = dbo.RemitServiceLineDetails.ProcedureCode_2110_SVC01, "
        ' With '+' concatenation, a NULL first or last name makes the whole name NULL under SQL
        ' Server's default CONCAT_NULL_YIELDS_NULL setting. Example: 'Ann' and 'Lee' give 'Ann
        ' Lee'.
        stmt1 += "@PatientName835 = dbo.RemitClaimDetails.PatFirstName_2100_NM104 + ' ' + dbo.RemitClaimDetails.PatLastName_2100_NM103, "
        stmt1 += "@ChargeAmt835 = dbo.RemitServiceLineDetails.LineChargeAmount_2110_SVC02, "
        stmt1 += "@AllowedAmt835 = dbo.RemitServiceLineAmounts.AmtAmount_2110_AMT02, "
        stmt1 += "@LinePayAmt835 = dbo.RemitServiceLineDetails.LinePaymentAmount_2110_SVC03, "
        ' LineItemControlNum is a string column, so assigning it to the int @CCDiID relies on SQL
        ' Server's implicit conversion. This id is the key the ledger half uses to find the local
        ' charge distribution.
        stmt1 += "@CCDiID = dbo.RemitServiceLineDetails.LineItemControlNum_2110_REF02 "
        stmt1 += "FROM dbo.RemitServiceLineDetails LEFT OUTER JOIN "
        stmt1 += "dbo.RemitServiceLineAmounts ON dbo.RemitServiceLineDetails.ServiceLineKey = dbo.RemitServiceLineAmounts.ServiceLineKey LEFT OUTER JOIN "
        stmt1 += "dbo.RemitClaimDetails ON dbo.RemitServiceLineDetails.ClaimDetailsKey = dbo.RemitClaimDetails.ClaimDetailsKey "
        ' The 'B6' test sits in the WHERE clause on the left-joined amounts table. A line with no
        ' 'B6' amount row therefore returns no row at all, and every 835 value, including @CCDiID,
        ' stays NULL.
        stmt1 += "WHERE     (dbo.RemitServiceLineAmounts.AmtCode_2110_AMT01 = 'B6') AND (dbo.RemitServiceLineDetails.ServiceLineKey = @ServiceLineKey) "
        ' Sums all adjustment amounts for the line; for example, adjustments of 30 and 12.50 give
        ' 42.50. GROUP BY with HAVING on the key yields at most one group, and with no adjustments
        ' the variable stays NULL.
        stmt1 += "SELECT @AdjustAmt835 = SUM(AdjAmount_2110_CAS03) "
        stmt1 += "FROM dbo.RemitServiceLineAdjustments "
        stmt1 += "GROUP BY ServiceLineKey "
        stmt1 += "HAVING (ServiceLineKey = @ServiceLineKey) "
        ' The same sum, restricted to adjustment code 'PR'. Grouping by both key and code still
        ' yields at most one group, because HAVING fixes both columns.
        stmt1 += "SELECT @PatResp835 = SUM(AdjAmount_2110_CAS03) "
        stmt1 += "FROM dbo.RemitServiceLineAdjustments "
        stmt1 += "GROUP BY ServiceLineKey,AdjCode_2110_CAS01 "
        stmt1 += "HAVING (ServiceLineKey = @ServiceLineKey and AdjCode_2110_CAS01 = 'PR') "
        ' The ledger lookups run only when the remittance line named a distribution id. Otherwise
        ' every OT value stays NULL, and the final isnull calls report the money values as 0.
        stmt1 += "if not @CCDiID is null "
        stmt1 += "Begin "
        stmt1 += "SELECT @ProcedureCodeOT = dbo.TransactionCodes.TranName, "
        stmt1 += "@ServiceDateOT = dbo.ClientTransactions.CtrnDate, "
        stmt1 += "@PatientNameOT = dbo.Clients.ClntFirstName + ' ' + dbo.Clients.ClntLastName, "
        ' Allowed fee is the transaction amount plus its fee adjustment, each treated as 0 when
        ' NULL. Example: 120 and -20 give 100.
        stmt1 += "@AllowedFeeOT =  isnull(dbo.ClientTransactions.CtrnAmount,0) + isnull(dbo.ClientTransactions.CtrnFeeAdjustment,0), "
        ' @CTrnID carries the parent transaction into the four lookups that follow, which read
        ' other distributions belonging to that same transaction.
        stmt1 += "@CTrnID= dbo.CtrnChargeDistributions.CtrnId "
        ' The joins nest. The policies-to-distributions pair is formed first by the inner ON, and
        ' that pair is then left-joined to transactions by CtrnId. Transaction codes and clients
        ' are attached around it, and the WHERE on CCDiId keeps only the named distribution's row.
        stmt1 += "FROM         dbo.Clients RIGHT OUTER JOIN "
        stmt1 += "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN "
        stmt1 += "dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN "
        stmt1 += "dbo.ClientInsurancePolicies RIGHT OUTER JOIN "
        stmt1 += "dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON "
        stmt1 += "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        stmt1 += "WHERE     (CCDiId = @CCDiID) "
        ' Takes the amount due of the distribution on this transaction whose policy has CPolType
        ' 'P'; the next query does the same for 'S'. A distribution without a matching policy row
        ' is dropped by this WHERE, leaving the variable NULL.
        stmt1 += "SELECT     @PrimaryInsOT = dbo.CtrnChargeDistributions.CCDiAmountDue "
        stmt1 += "FROM         dbo.Clients RIGHT OUTER JOIN "
        stmt1 += "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN "
        stmt1 += "dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN "
        stmt1 += "dbo.ClientInsurancePolicies RIGHT OUTER JOIN "
        stmt1 += "dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON "
        stmt1 += "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        stmt1 += "WHERE     (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.ClientInsurancePolicies.CPolType = 'P') "
        stmt1 += "SELECT     @SecondaryInsOT = dbo.CtrnChargeDistributions.CCDiAmountDue "
        stmt1 += "FROM         dbo.Clients RIGHT OUTER JOIN "
        stmt1 += "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN "
        stmt1 += "dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN "
        stmt1 += "dbo.ClientInsurancePolicies RIGHT OUTER JOIN "
        stmt1 += "dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON "
        stmt1 += "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        stmt1 += "WHERE     (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.ClientInsurancePolicies.CPolType = 'S') "
        ' Takes the amount due of the distribution on this transaction whose CCDiType is 0, with
        ' no condition on the policy.
        stmt1 += "SELECT     @PatRespOT = dbo.CtrnChargeDistributions.CCDiAmountDue "
        stmt1 += "FROM         dbo.Clients RIGHT OUTER JOIN "
        stmt1 += "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN "
        stmt1 += "dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN "
        stmt1 += "dbo.ClientInsurancePolicies RIGHT OUTER JOIN "
        stmt1 += "dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON "
        stmt1 += "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        stmt1 += "WHERE     (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.CtrnChargeDistributions.CCDiType = 0) "
        ' Takes the amount due of the distribution with a positive PartId and no policy. A CPolId
        ' of either NULL or 0 counts as no policy here.
        stmt1 += "SELECT     @OtherPartyOT = dbo.CtrnChargeDistributions.CCDiAmountDue "
        stmt1 += "FROM         dbo.Clients RIGHT OUTER JOIN "
        stmt1 += "dbo.ClientTransactions ON dbo.Clients.ClntId = dbo.ClientTransactions.ClntId LEFT OUTER JOIN "
        stmt1 += "dbo.TransactionCodes ON dbo.ClientTransactions.TranId = dbo.TransactionCodes.TranId LEFT OUTER JOIN "
        stmt1 += "dbo.ClientInsurancePolicies RIGHT OUTER JOIN "
        stmt1 += "dbo.CtrnChargeDistributions ON dbo.ClientInsurancePolicies.CPolId = dbo.CtrnChargeDistributions.CPolId ON "
        stmt1 += "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        stmt1 += "WHERE     (dbo.ClientTransactions.CtrnId = @CTrnID) AND (dbo.CtrnChargeDistributions.PartId > 0) AND (dbo.CtrnChargeDistributions.CPolId IS NULL OR "
        stmt1 += "dbo.CtrnChargeDistributions.CPolId = 0) "
        stmt1 += "End "
        ' Always returns one row. The 835 values and the OT date, code and name may be NULL, while
        ' the five OT money columns are coalesced to 0.
        stmt1 += "Select @ServiceDate835 as ServiceDate835, "
        stmt1 += "@ProcedureCode835 as ProcedureCode835, "
        stmt1 += "@PatientName835 as PatientName835, "
        stmt1 += "@ChargeAmt835 as ChargeAmt835, "
        stmt1 += "@AllowedAmt835 as AllowedAmt835, "
        stmt1 += "@LinePayAmt835 as LinePayAmt835, "
        stmt1 += "@AdjustAmt835 as AdjustAmt835, "
        stmt1 += "@PatResp835 as PatResp835, "
        stmt1 += "@ServiceDateOT as ServiceDateOT, "
        stmt1 += "@ProcedureCodeOT as ProcedureCodeOT, "
        stmt1 += "@PatientNameOT as PatientNameOT, "
        stmt1 += "isnull(@AllowedFeeOT,0) as AllowedFeeOT, "
        stmt1 += "isnull(@PatRespOT,0) as PatRespOT, "
        stmt1 += "isnull(@PrimaryInsOT,0) as PrimaryInsOT, "
        stmt1 += "isnull(@SecondaryInsOT,0) as SecondaryInsOT, "
        stmt1 += "isnull(@OtherPartyOT,0) as OtherPartyOT "
        stmt1 += "End"
        Database.ExecuteNonQuery(stmt1)

        ' sp_835ValidityChecks returns one row for a ServiceLineKey. The row holds the remittance
        ' control numbers and paid amount, the local transaction and client the line points to,
        ' the 'PR' adjustment total, the transaction's CCDiType 0 amount due, and the TranId named
        ' 'Payment'.
        Dim stmt2 As String = "CREATE PROCEDURE [dbo].[sp_835ValidityChecks] "
        stmt2 += "@ServiceLineKey int AS "
        stmt2 += "BEGIN "
        stmt2 += "SET NOCOUNT ON; "
        stmt2 += "Declare @LineItemControlNum varchar(50) "
        stmt2 += "Declare @PatControlNum varchar(50) "
        stmt2 += "Declare @LinePaymentAmount money "
        stmt2 += "Declare @CtrnID int "
        stmt2 += "Declare @ClntID int "
        stmt2 += "Declare @AdjAmount money "
        stmt2 += "Declare @CCDiIDNetDue money "
        stmt2 += "Declare @TranID int "
        stmt2 += "SELECT     @LineItemControlNum = dbo.RemitServiceLineDetails.LineItemControlNum_2110_REF02, "
        stmt2 += "@PatControlNum = dbo.RemitClaimDetails.PatControlNum_2100_CLP01, "
        stmt2 += "@LinePaymentAmount = dbo.RemitServiceLineDetails.LinePaymentAmount_2110_SVC03, "
        stmt2 += "@CtrnID = dbo.CtrnChargeDistributions.CtrnId, "
        stmt2 += "@ClntID = dbo.ClientTransactions.ClntId "
        ' RemitClaimDetails drives these joins. Service lines and their matching distribution
        ' (LineItemControlNum equal to CCDiId) are left-joined to the claim, and
        ' ClientTransactions is right-joined onto that result. A line whose control number matches
        ' no distribution still returns its remittance values, with CtrnID and ClntID NULL.
        stmt2 += "FROM         dbo.ClientTransactions RIGHT OUTER JOIN "
        stmt2 += "dbo.RemitClaimDetails LEFT OUTER JOIN "
        stmt2 += "dbo.RemitServiceLineDetails LEFT OUTER JOIN "
        stmt2 += "dbo.CtrnChargeDistributions ON dbo.RemitServiceLineDetails.LineItemControlNum_2110_REF02 = dbo.CtrnChargeDistributions.CCDiId ON "
        stmt2 += "dbo.RemitClaimDetails.ClaimDetailsKey = dbo.RemitServiceLineDetails.ClaimDetailsKey ON "
        stmt2 += "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId "
        ' Filtering on the service line's key means only the claim that owns this line
        ' contributes. If the key matches nothing, every variable in this SELECT stays NULL.
        stmt2 += "WHERE     (dbo.RemitServiceLineDetails.ServiceLineKey = @ServiceLineKey) "
        stmt2 += "SELECT     @AdjAmount = SUM(AdjAmount_2110_CAS03) "
        stmt2 += "FROM dbo.RemitServiceLineAdjustments "
        stmt2 += "GROUP BY ServiceLineKey,AdjCode_2110_CAS01 "
        stmt2 += "HAVING (ServiceLineKey = @ServiceLineKey and AdjCode_2110_CAS01 = 'PR') "
        ' When @CtrnID is NULL the comparison matches nothing, and @CCDiIDNetDue stays NULL. If a
        ' transaction has several CCDiType 0 rows, the value of one of them is kept.
        stmt2 += "SELECT     @CCDiIDNetDue = CCDiAmountDue "
        stmt2 += "FROM dbo.CtrnChargeDistributions "
        stmt2 += "WHERE     CCDiType=0 and CtrnID=@CtrnID "
        ' Looks up the TranId whose name is exactly 'Payment'. This lookup does not depend on the
        ' service line, and it leaves NULL if no such code exists.
        stmt2 += "SELECT     @TranID = TranId "
        stmt2 += "FROM dbo.TransactionCodes "
        stmt2 += "WHERE     (TranName = 'Payment') "
        ' None of these outputs is coalesced, so callers see NULL for anything that was not found.
        stmt2 += "Select @LineItemControlNum as LineItemControlNum, "
        stmt2 += "@PatControlNum as PatControlNum, "
        stmt2 += "@LinePaymentAmount as LinePaymentAmount, "
        stmt2 += "@CtrnID as CtrnID, "
        stmt2 += "@ClntID as ClntID, "
        stmt2 += "@AdjAmount as AdjAmount, "
        stmt2 += "@CCDiIDNetDue as CCDiIDNetDue, "
        stmt2 += "@TranID as TranID "
        stmt2 += "End"
        Database.ExecuteNonQuery(stmt2)

        ' Column suffixes record the 835 loop and segment element each value comes from, for
        ' example 2110 and CAS03. Each Remit table gets an identity key at creation and its
        ' primary key in a separate AddPrimaryKey call right after. Parent links are nullable
        ' integer columns with no constraint added here. This table links claim-level adjustments
        ' to RemitClaimDetails through ClaimDetailsKey.
        Database.AddTable("RemitClaimAdjustments", _
                        New Column("ClaimAdjKey", DbType.Int32, ColumnProperty.Identity), _
                        New Column("ClaimDetailsKey", DbType.Int32, ColumnProperty.Null), _
                        New Column("AdjCode_2100_CAS01", DbType.String, 2, ColumnProperty.Null), _
                        New Column("AdjReasonCode_2100_CAS02", DbType.String, 5, ColumnProperty.Null), _
                        New Column("AdjAmount_2100_CAS03", DbType.Currency, ColumnProperty.Null), _
                        New Column("AdjUnits_2100_CAS04", DbType.Int32, ColumnProperty.Null))
        ' The primary key names set in this migration are the ones any later change to these keys
        ' has to refer to.
        Database.AddPrimaryKey("PK_RemitClaimAdjustments", "RemitClaimAdjustments", "ClaimAdjKey")

        ' Claim-level amounts keyed by a three-character code, linked to a claim by
        ' ClaimDetailsKey like the adjustments above.
        Database.AddTable("RemitClaimAmounts", _
                        New Column("ClaimAmtKey", DbType.Int32, ColumnProperty.Identity), _
                        New Column("ClaimDetailsKey", DbType.Int32, ColumnProperty.Null), _
                        New Column("AmtCode_2100_AMT01", DbType.String, 3, ColumnProperty.Null), _
                        New Column("AmtAmount_2100_AMT02", DbType.Currency, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_RemitClaimAmounts", "RemitClaimAmounts", "ClaimAmtKey")

        ' One row per claim. It links up to RemitClaimHeader by ClaimHeaderKey and down to service
        ' lines, claim adjustments and claim amounts by ClaimDetailsKey. sp_835Details reads the
        ' patient names and ClaimStartDate from here, and sp_835ValidityChecks reads
        ' PatControlNum.
        Database.AddTable("RemitClaimDetails", _
            New Column("ClaimDetailsKey", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClaimHeaderKey", DbType.Int32, ColumnProperty.Null), _
            New Column("PatControlNum_2100_CLP01", DbType.String, 50, ColumnProperty.Null), _
            New Column("ClmStatusCode_2100_CLP02", DbType.String, 2, ColumnProperty.Null), _
            New Column("TotalChargeAmt_2100_CLP03", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalPayAmt_2100_CLP04", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalPatResp_2100_CLP05", DbType.Currency, ColumnProperty.Null), _
            New Column("ClaimFilingInd_2100_CLP06", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayerClaimControlNum_2100_CLP07", DbType.String, 50, ColumnProperty.Null), _
            New Column("FacilityCode_2100_CLP08", DbType.String, 2, ColumnProperty.Null), _
            New Column("ClaimFreqCode_2100_CLP09", DbType.String, 1, ColumnProperty.Null), _
            New Column("PatLastName_2100_NM103", DbType.String, 100, ColumnProperty.Null), _
            New Column("PatFirstName_2100_NM104", DbType.String, 100, ColumnProperty.Null), _
            New Column("PatMiddleName_2100_NM105", DbType.String, 100, ColumnProperty.Null), _
            New Column("PatIDQual_2100_NM108", DbType.String, 2, ColumnProperty.Null), _
            New Column("PatID_2100_NM1109", DbType.String, 100, ColumnProperty.Null), _
            New Column("InsrdLastName_2100_NM103", DbType.String, 100, ColumnProperty.Null), _
            New Column("InsrdFirstName_2100_NM104", DbType.String, 100, ColumnProperty.Null), _
            New Column("InsrdMiddleName_2100_NM105", DbType.String, 100, ColumnProperty.Null), _
            New Column("InsrdIDQual_2100_NM108", DbType.String, 2, ColumnProperty.Null), _
            New Column("InsrdID_2100_NM109", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvLastName_2100_NM103", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvFirstName_2100_NM104", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvIDQual_2100_NM108", DbType.String, 2, ColumnProperty.Null), _
            New Column("RendProvID_2100_NM109", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherCarrierName_2100_NM103", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherCarrierCodeQual_2100_NM108", DbType.String, 2, ColumnProperty.Null), _
            New Column("OtherCarrierCode_2100_NM109", DbType.String, 100, ColumnProperty.Null), _
            New Column("PriorityPayerName_2100_NM103", DbType.String, 100, ColumnProperty.Null), _
            New Column("PriorityPayerCodeQual_2100_NM108", DbType.String, 2, ColumnProperty.Null), _
            New Column("PriorityPayerCode_2100_NM109", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherSubscrLastName_2100_NM103", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherSubscrFirstName_2100_NM104", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherSubscrIDQual_2100_NM108", DbType.String, 2, ColumnProperty.Null), _
            New Column("OtherSubscrID_2100_NM109", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimPolicyNumID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimMemberID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimEmpID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimGroupNumID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimMedRecID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimPriorAuthID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimInsPolNumID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("OtherClaimSSNID_2100_REF01", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvStateLicNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvBlueCrossProvNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvBlueShieldProvNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvMedicareNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvMedicaidNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvUPINNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvChampusNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvFacilityIDNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvPharmNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvCommercialNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("RendProvLocationNum_2100_REF02", DbType.String, 100, ColumnProperty.Null), _
            New Column("ClaimStartDate_2100_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClaimEndDate_2100_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("CoverageExpireDate_2100_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClaimReceivedDate_2100_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("ClaimContactName_2100_PER02", DbType.String, 100, ColumnProperty.Null), _
            New Column("ClaimContactInfo_2100_PER04", DbType.String, 256, ColumnProperty.Null), _
            New Column("ChargesAssigned", DbType.Int16, ColumnProperty.Null))
        ' The default is added with raw SQL once the table exists, so inserts that leave out
        ' ChargesAssigned store 0 rather than NULL. Dropping the table in Down removes this
        ' constraint along with it.
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[RemitClaimDetails] ADD CONSTRAINT [DF_RemitClaimDetails_ChargesAssigned] DEFAULT ((0)) FOR [ChargesAssigned]")
        Database.AddPrimaryKey("PK_RemitClaimDetails", "RemitClaimDetails", "ClaimDetailsKey")

        ' Groups claims under a remittance; HeaderKey links each row to RemitHeader.
        Database.AddTable("RemitClaimHeader", _
            New Column("ClaimHeaderKey", DbType.Int32, ColumnProperty.Identity), _
            New Column("HeaderKey", DbType.Int32, ColumnProperty.Null), _
            New Column("ProviderID_2000_TS301", DbType.String, 50, ColumnProperty.Null), _
            New Column("FacilityCode_2000_TS302", DbType.String, 2, ColumnProperty.Null), _
            New Column("TotalClaimCount_2000_TS304", DbType.Int32, ColumnProperty.Null), _
            New Column("TotalChargeAmt_2000_TS305", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalMSPAmt_2000_TS313", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalNonLabAmt_2000_TS315", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalHCPCSChargeAmt_2000_TS317", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalHCPCSPayAmt_2000_TS318", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalProfCompCmt_2000_TS320", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalPatLiabMetAmt_2000_TS321", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalPatReimbAmt_2000_TS322", DbType.Currency, ColumnProperty.Null), _
            New Column("TotalPIPCount_2000_TS323", DbType.Int32, ColumnProperty.Null), _
            New Column("TotalPIPAdjAmt_2000_TS324", DbType.Currency, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_RemitClaimHeader", "RemitClaimHeader", "ClaimHeaderKey")

        ' Top of the chain, with one row per remittance. Its HeaderKey is the value
        ' RemitClaimHeader rows refer to.
        Database.AddTable("RemitHeader", _
            New Column("HeaderKey", DbType.Int32, ColumnProperty.Identity), _
            New Column("TransCode_BPR01", DbType.String, 2, ColumnProperty.Null), _
            New Column("ProvPmtAmt_BPR02", DbType.Currency, ColumnProperty.Null), _
            New Column("CrdDebitFlag_BPR03", DbType.String, 2, ColumnProperty.Null), _
            New Column("PmtMethodCode_BPR04", DbType.String, 4, ColumnProperty.Null), _
            New Column("PmtFormatCode_BPR05", DbType.String, 50, ColumnProperty.Null), _
            New Column("SenderDFIQual_BPR06", DbType.String, 2, ColumnProperty.Null), _
            New Column("SenderDFI_BPR07", DbType.String, 20, ColumnProperty.Null), _
            New Column("SenderAcctNumQual_BPR08", DbType.String, 3, ColumnProperty.Null), _
            New Column("SenderAcctNum_BPR09", DbType.String, 50, ColumnProperty.Null), _
            New Column("PayerID_BPR10", DbType.String, 15, ColumnProperty.Null), _
            New Column("PayerIDSupp_BPR11", DbType.String, 50, ColumnProperty.Null), _
            New Column("RecevBankIDQual_BPR12", DbType.String, 2, ColumnProperty.Null), _
            New Column("RecevBankID_BPR13", DbType.String, 20, ColumnProperty.Null), _
            New Column("RecevAcctQual_BPR14", DbType.String, 3, ColumnProperty.Null), _
            New Column("RecevAcctNum_BPR15", DbType.String, 50, ColumnProperty.Null), _
            New Column("PmtDate_BPR16", DbType.DateTime, ColumnProperty.Null), _
            New Column("PmtRefNum_TRN02", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerID_TRN03", DbType.String, 15, ColumnProperty.Null), _
            New Column("PayerIDSupp_TRN04", DbType.String, 50, ColumnProperty.Null), _
            New Column("OtherRecevID_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("ProductionDate_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("PayerName_1000A_N102", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerNationalID_1000A_N104", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerAdd1_1000A_N3011", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerAdd2_1000A_N302", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerCity_1000A_N401", DbType.String, 50, ColumnProperty.Null), _
            New Column("PayerState_1000A_N402", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayerZip_1000A_N403", DbType.String, 20, ColumnProperty.Null), _
            New Column("PayerAddIDQual_1000A_REF01", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayerAddID_1000A_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("PayerBusName_1000A_PER02", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerBusNumQual_1000A_PER03", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayerBusNum_1000A_PER04", DbType.String, 256, ColumnProperty.Null), _
            New Column("PayerTechName_1000A_PER02", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayerTechNumQual_1000A_PER03", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayerTechNum_1000A_PER04", DbType.String, 256, ColumnProperty.Null), _
            New Column("PayerWebsiteURL_1000A_PER04", DbType.String, 256, ColumnProperty.Null), _
            New Column("PayeeName_1000B_N1021", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayeeIDQual_1000B_N103", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayeeID_1000B_N104", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayeeAdd1_1000B_N301", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayeeAdd2_1000B_N302", DbType.String, 100, ColumnProperty.Null), _
            New Column("PayeeCity_1000B_N401", DbType.String, 50, ColumnProperty.Null), _
            New Column("PayeeState_1000B_N402", DbType.String, 2, ColumnProperty.Null), _
            New Column("PayeeZip_1000B_N403", DbType.String, 20, ColumnProperty.Null), _
            New Column("PayeeAddID_1000B_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("StateLic_1000B_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("PharmNum_1000B_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("FedTaxID_1000B_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("DeliveryMethod_1000B_RDM01", DbType.String, 2, ColumnProperty.Null), _
            New Column("DeliveryName_1000B_RDM02", DbType.String, 100, ColumnProperty.Null), _
            New Column("DeliveryContactNum_1000B_RDM03", DbType.String, 256, ColumnProperty.Null), _
            New Column("TransSetControlNum", DbType.String, 20, ColumnProperty.Null), _
            New Column("InterchangeControlNum", DbType.String, 100, ColumnProperty.Null), _
            New Column("AddDate", DbType.DateTime, ColumnProperty.Null))
        ' AddDate defaults to the server time at insert, so each row records when it was stored
        ' unless the insert supplies its own value.
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[RemitHeader] ADD CONSTRAINT [DF_RemitHeader_AddDate] DEFAULT (getdate()) FOR [AddDate]")
        Database.AddPrimaryKey("PK_RemitHeader", "RemitHeader", "HeaderKey")

        ' Line-level adjustments keyed by ServiceLineKey. sp_835Details sums AdjAmount here over
        ' every code and again over code 'PR' alone, and sp_835ValidityChecks sums code 'PR'.
        Database.AddTable("RemitServiceLineAdjustments", _
            New Column("ServiceLineAdjKey", DbType.Int32, ColumnProperty.Identity), _
            New Column("ServiceLineKey", DbType.Int32, ColumnProperty.Null), _
            New Column("AdjCode_2110_CAS01", DbType.String, 2, ColumnProperty.Null), _
            New Column("AdjReasonCode_2110_CAS02", DbType.String, 5, ColumnProperty.Null), _
            New Column("AdjAmount_2110_CAS03", DbType.Currency, ColumnProperty.Null), _
            New Column("AdjUnits_2110_CAS04", DbType.Int32, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_RemitServiceLineAdjustments", "RemitServiceLineAdjustments", "ServiceLineAdjKey")

        ' Line amounts by code; sp_835Details takes AllowedAmt835 from the row whose code is 'B6'.
        ' The key column is spelled ServiceLineAmtkey, and AddPrimaryKey below uses that same
        ' spelling.
        Database.AddTable("RemitServiceLineAmounts", _
                        New Column("ServiceLineAmtkey", DbType.Int32, ColumnProperty.Identity), _
                        New Column("ServiceLineKey", DbType.Int32, ColumnProperty.Null), _
                        New Column("AmtCode_2110_AMT01", DbType.String, 3, ColumnProperty.Null), _
                        New Column("AmtAmount_2110_AMT02", DbType.Currency, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_RemitServiceLineAmounts", "RemitServiceLineAmounts", "ServiceLineAmtkey")

        ' One row per service line under a claim (ClaimDetailsKey). ServiceLineKey is the
        ' parameter both procedures take, and LineItemControlNum holds the value they match to
        ' CtrnChargeDistributions.CCDiId.
        Database.AddTable("RemitServiceLineDetails", _
            New Column("ServiceLineKey", DbType.Int32, ColumnProperty.Identity), _
            New Column("ClaimDetailsKey", DbType.Int32, ColumnProperty.Null), _
            New Column("ProcedureCode_2110_SVC01", DbType.String, 50, ColumnProperty.Null), _
            New Column("ProcedureCodeMod_2110_SVC01", DbType.String, 2, ColumnProperty.Null), _
            New Column("LineChargeAmount_2110_SVC02", DbType.Currency, ColumnProperty.Null), _
            New Column("LinePaymentAmount_2110_SVC03", DbType.Currency, ColumnProperty.Null), _
            New Column("NUBCRevenueCode_2110_SVC04", DbType.String, 50, ColumnProperty.Null), _
            New Column("LineUnits_2110_SVC05", DbType.Int32, ColumnProperty.Null), _
            New Column("OrigProcedureCode_2110_SVC06", DbType.String, 50, ColumnProperty.Null), _
            New Column("OrigProcedureCodeMod_2110_SVC06", DbType.String, 2, ColumnProperty.Null), _
            New Column("OrigLineUnits_2110_SVC07", DbType.Int32, ColumnProperty.Null), _
            New Column("ServiceStartDate_2110_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("ServiceEndDate_2110_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("ServiceSingleDate_2110_DTM02", DbType.DateTime, ColumnProperty.Null), _
            New Column("PriorAuth_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("AuthNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("LocationNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("LineItemControlNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvStateLicNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvBlueCrossNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvBlueShieldNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvMedicareNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvMedicaidNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvUPINNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvChampusNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvFacilityID_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvPharmNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvCommercialNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvHNPI_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvSSN_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("RendProvTaxIDNum_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("HealthPolicyID_2110_REF02", DbType.String, 50, ColumnProperty.Null), _
            New Column("ProcessedOn", DbType.DateTime, ColumnProperty.Null), _
            New Column("ProcessedBy", DbType.String, 20, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_RemitServiceLineDetails", "RemitServiceLineDetails", "ServiceLineKey")

        ' Remark codes per service line. Neither procedure created in this migration reads this
        ' table.
        Database.AddTable("RemitServiceLineRemarks", _
            New Column("ServiceLineRemarkKey", DbType.Int32, ColumnProperty.Identity), _
            New Column("ServiceLineKey", DbType.Int32, ColumnProperty.Null), _
            New Column("RemarkCodeQual_2110_LQ01", DbType.String, 3, ColumnProperty.Null), _
            New Column("RemarkCode_2110_LQ02", DbType.String, 50, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_RemitServiceLineRemarks", "RemitServiceLineRemarks", "ServiceLineRemarkKey")

        ' The column is nullable, so existing distribution rows get NULL. It lets a distribution
        ' point back at a RemitServiceLineDetails row by key value.
        Database.AddColumn("CtrnChargeDistributions", "ServiceLineKey", DbType.Int32, ColumnProperty.Null)

        ' Because this stamp comes last, the row reads 1100 only after every earlier step in Up
        ' has succeeded. Down writes the prior value back.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1100' where DfltFieldName='Version'")
    End Sub

    ''' <summary>
    ''' Undoes Up: it removes the seeded settings and the Company column, drops the three procedures
    ''' and the nine Remit tables, removes the added distribution column and sets Version to '1007'.
    ''' It expects Up to have completed, because a plain DROP PROCEDURE throws when the procedure
    ''' does not exist.
    ''' </summary>
    Public Overrides Sub Down()
        Database.ExecuteNonQuery("Delete from DefaultFieldValues Where DfltFieldName='File4010'")
        Database.RemoveColumn("Company", "CompEmail")
        Database.ExecuteNonQuery("Delete from DefaultFieldValues Where DfltFieldName='SMTPServer'")
        Database.ExecuteNonQuery("Delete from DefaultFieldValues Where DfltFieldName='SMTPUser'")
        Database.ExecuteNonQuery("Delete from DefaultFieldValues Where DfltFieldName='SMTPPW'")
        Database.ExecuteNonQuery("Delete from DefaultFieldValues Where DfltFieldName='SMTPPort'")

        ' Procedures are dropped by schema-qualified name and must match the names created in Up.
        ' Their order does not matter, since none of them calls another.
        Database.ExecuteNonQuery("Drop Procedure dbo.sp_835Details")
        Database.ExecuteNonQuery("Drop Procedure dbo.sp_835ValidityChecks")
        Database.ExecuteNonQuery("Drop Procedure dbo.sp_CalcBalanceForward")

        ' Tables are removed one at a time. No foreign keys are declared between them in this
        ' migration, so their order places no constraint on the drops.
        Database.RemoveTable("RemitClaimAdjustments")
        Database.RemoveTable("RemitClaimAmounts")
        Database.RemoveTable("RemitClaimDetails")
        Database.RemoveTable("RemitClaimHeader")
        Database.RemoveTable("RemitHeader")
        Database.RemoveTable("RemitServiceLineAdjustments")
        Database.RemoveTable("RemitServiceLineAmounts")
        Database.RemoveTable("RemitServiceLineDetails")
        Database.RemoveTable("RemitServiceLineRemarks")

        ' The distribution column is removed after the tables. It holds only key values, and Up
        ' added no constraint tying it to RemitServiceLineDetails.
        Database.RemoveColumn("CtrnChargeDistributions", "ServiceLineKey")

        ' Restores the version value recorded before this migration ran.
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1007' where DfltFieldName='Version'")
    End Sub
End Class
