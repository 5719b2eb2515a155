'  File Name: 1101.vb
'   Description: Here is a complete change history of this file:
' 2/27/2010			  Major modifications to the Insurance and Other Party Billing Screen.
' 
Imports Migrator.Framework

''' <summary>
''' Migration 1101 adds a balance-summary view and two procedures that read or refresh party
''' balances, and moves the Version value in DefaultFieldValues to 1101; Down drops all three
''' objects and moves it back to 1100.
''' </summary>
<Migration(1101)> Public Class script1101 : Inherits Migration


    ''' <summary>
    ''' The view is created first because sp_PartyBalances reads qryPartyBalances when it runs; each
    ''' object goes through its own ExecuteNonQuery call since CREATE VIEW and CREATE PROCEDURE must
    ''' each start their own batch.
    ''' </summary>
    Public Overrides Sub Up()
        Dim strSQL As String
        ' qryPartyBalances yields one row per client, distribution type and party, summing the
        ' charge distributions of that client's transactions.
        strSQL = "CREATE VIEW [dbo].[qryPartyBalances] AS "
        strSQL = strSQL & "SELECT dbo.ClientTransactions.ClntId, "
        ' PartyID depends on the distribution type: 0 takes the client's own ClntId, 1 the policy
        ' CPolId, 2 the other-party PartID, and any other type gives NULL; e.g. a type 1
        ' distribution on policy 42 for client 7 groups under ClntId 7, PartyID 42.
        strSQL = strSQL & "CASE WHEN dbo.CtrnChargeDistributions.CCDiType = 0 THEN dbo.ClientTransactions.ClntId ELSE CASE WHEN dbo.CtrnChargeDistributions.CCDiType = 1 THEN dbo.CtrnChargeDistributions.CPolId ELSE CASE WHEN dbo.CtrnChargeDistributions.CCDiType = 2 THEN dbo.CtrnChargeDistributions.PartID END "
        strSQL = strSQL & "END END AS PartyID, dbo.CtrnChargeDistributions.CCDiType, SUM(dbo.ClientTransactions.CtrnSumOfCCDIAmountDue) AS CurrentBalance, "
        ' PortionBalance is total net due less total paid for the group, e.g. net dues 100 and 50
        ' with payments 30 and NULL give 150 - 30 = 120; if every paid amount in a group is NULL
        ' the SUM is NULL and so is the balance.
        strSQL = strSQL & "SUM(dbo.CtrnChargeDistributions.CCDiNetDue) - SUM(dbo.CtrnChargeDistributions.CCDiAmountPaid) AS PortionBalance "
        ' Clients is the outermost preserved table, so clients with no transactions still yield
        ' rows, but since ClntId is taken from ClientTransactions they all fall into one group
        ' whose ClntId, type and PartyID are NULL.
        strSQL = strSQL & "FROM dbo.ClientTransactions RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.CtrnChargeDistributions LEFT OUTER JOIN "
        strSQL = strSQL & "dbo.ClientParties ON dbo.CtrnChargeDistributions.PartId = dbo.ClientParties.PartId LEFT OUTER JOIN "
        strSQL = strSQL & "dbo.InsuranceCompanies RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.ClientInsurancePolicies ON dbo.InsuranceCompanies.InsrId = dbo.ClientInsurancePolicies.InsrId ON  "
        strSQL = strSQL & "dbo.CtrnChargeDistributions.CPolId = dbo.ClientInsurancePolicies.CPolId ON  "
        strSQL = strSQL & "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.Clients ON dbo.ClientTransactions.ClntId = dbo.Clients.ClntId "
        strSQL = strSQL & "GROUP BY dbo.CtrnChargeDistributions.CCDiType, "
        ' GROUP BY repeats the whole CASE because T-SQL does not accept the PartyID alias here.
        strSQL = strSQL & "CASE WHEN dbo.CtrnChargeDistributions.CCDiType = 0 THEN dbo.ClientTransactions.ClntId ELSE CASE WHEN dbo.CtrnChargeDistributions.CCDiType = 1 THEN dbo.CtrnChargeDistributions.CPolId ELSE CASE WHEN dbo.CtrnChargeDistributions.CCDiType = 2 THEN dbo.CtrnChargeDistributions.PartID END "
        strSQL = strSQL & "END END, dbo.ClientTransactions.ClntId "
        Database.ExecuteNonQuery(strSQL)

        ' sp_ERACharges lists the charge distributions of one transaction with a display name and
        ' role for each payer, ordered by CCDiType so the client's own share (0) comes before
        ' insurance (1) and other parties (2).
        strSQL = "CREATE PROCEDURE [dbo].[sp_ERACharges] "
        strSQL = strSQL & "@ctrnID int AS "
        strSQL = strSQL & "BEGIN "
        ' BillingName falls back in order: insurance company name, then other-party name, then the
        ' client's first and last name.
        strSQL = strSQL & "Select DISTINCT CASE WHEN dbo.InsuranceCompanies.InsrName IS NULL THEN CASE WHEN dbo.ClientParties.PartName IS NULL "
        strSQL = strSQL & "THEN dbo.Clients.clntFirstName + ' ' + dbo.clients.clntLastName ELSE dbo.ClientParties.PartName END ELSE dbo.InsuranceCompanies.InsrName END AS "
        strSQL = strSQL & "BillingName, dbo.CtrnChargeDistributions.CCDiType AS BillingType, "
        ' RoleType checks the policy type before the distribution type, so a type 2 row with no
        ' policy, or a policy whose type is neither 'P' nor 'S', becomes 'Other' unless its type
        ' is 0.
        strSQL = strSQL & "CASE WHEN cpoltype = 'P' THEN 'Primary' ELSE CASE WHEN cpoltype = 'S' THEN 'Secondary' ELSE CASE WHEN dbo.CtrnChargeDistributions.CCDiType "
        strSQL = strSQL & "= 0 THEN 'Self' ELSE 'Other' END END END AS RoleType, dbo.CtrnChargeDistributions.CCDiId, dbo.CtrnChargeDistributions.CtrnId, "
        strSQL = strSQL & "dbo.ClientInsurancePolicies.CPolActiveInd, dbo.CtrnChargeDistributions.CCDiAmountPaid, dbo.CtrnChargeDistributions.CCDiAmountDue, "
        strSQL = strSQL & "dbo.CtrnChargeDistributions.CCDiFixedAmount, dbo.CtrnChargeDistributions.CCDiAdjustment, dbo.CtrnChargeDistributions.CCDiNetDue, "
        strSQL = strSQL & "dbo.CtrnChargeDistributions.CCDiCompletedInd, dbo.Clients.ClntFirstName, dbo.Clients.ClntLastName "
        strSQL = strSQL & "FROM dbo.ClientTransactions RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.CtrnChargeDistributions LEFT OUTER JOIN "
        strSQL = strSQL & "dbo.ClientParties ON dbo.CtrnChargeDistributions.PartId = dbo.ClientParties.PartId LEFT OUTER JOIN "
        strSQL = strSQL & "dbo.InsuranceCompanies RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.ClientInsurancePolicies ON dbo.InsuranceCompanies.InsrId = dbo.ClientInsurancePolicies.InsrId ON "
        strSQL = strSQL & "dbo.CtrnChargeDistributions.CPolId = dbo.ClientInsurancePolicies.CPolId ON "
        strSQL = strSQL & "dbo.ClientTransactions.CtrnId = dbo.CtrnChargeDistributions.CtrnId RIGHT OUTER JOIN "
        strSQL = strSQL & "dbo.Clients ON dbo.ClientTransactions.ClntId = dbo.Clients.ClntId "
        ' The filter on the distribution's CtrnId drops the client-only rows the outer joins could
        ' add, so an unknown @ctrnID returns an empty set.
        strSQL = strSQL & "WHERE (dbo.CtrnChargeDistributions.CtrnId = @ctrnID) "
        strSQL = strSQL & "ORDER BY BillingType END"
        Database.ExecuteNonQuery(strSQL)

        ' sp_PartyBalances copies view balances onto the client (type 0), its policies (type 1,
        ' matched on CPolID) and its other parties (type 2, matched on PartId); the inner joins
        ' leave any row with no matching view row at its previous balance.
        strSQL = "CREATE PROCEDURE [dbo].[sp_PartyBalances] "
        strSQL = strSQL & "@ClntID int, @UserID int AS "
        strSQL = strSQL & "BEGIN "
        ' Only this client update writes CurrentBalance, and unlike the two updates after it, it
        ' does not stamp UserIDLastModified or LastModifiedDate.
        strSQL = strSQL & "Update dbo.Clients "
        strSQL = strSQL & "Set "
        strSQL = strSQL & "ClntCurrentBalance = qryPartyBalances.CurrentBalance, "
        strSQL = strSQL & "ClntPortionBalance = qryPartyBalances.PortionBalance "
        strSQL = strSQL & "FROM "
        strSQL = strSQL & "Clients "
        strSQL = strSQL & "INNER Join "
        strSQL = strSQL & "qryPartyBalances "
        strSQL = strSQL & "ON "
        strSQL = strSQL & "Clients.ClntID = qryPartyBalances.ClntID "
        strSQL = strSQL & "WHERE "
        strSQL = strSQL & "qryPartyBalances.ClntID=@ClntID "
        strSQL = strSQL & "AND "
        strSQL = strSQL & "qryPartyBalances.CCDiType = 0 "
        strSQL = strSQL & "Update dbo.ClientInsurancePolicies "
        strSQL = strSQL & "Set CPolPortionBalance = qryPartyBalances.PortionBalance, UserIDLastModified = @UserID, LastModifiedDate = getDate() "
        strSQL = strSQL & "FROM ClientInsurancePolicies INNER Join qryPartyBalances ON ClientInsurancePolicies.CPolID = qryPartyBalances.PartyID "
        strSQL = strSQL & "WHERE qryPartyBalances.ClntID = @ClntID And qryPartyBalances.CCDiType = 1  "
        strSQL = strSQL & "Update dbo.ClientParties Set PartPortionBalance = qryPartyBalances.PortionBalance, UserIDLastModified = @UserID,LastModifiedDate = getDate()"
        strSQL = strSQL & "FROM ClientParties INNER Join qryPartyBalances ON ClientParties.PartId = qryPartyBalances.PartyID "
        strSQL = strSQL & "WHERE qryPartyBalances.ClntID = @ClntID And qryPartyBalances.CCDiType = 2 End"
        Database.ExecuteNonQuery(strSQL)

        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1101' where DfltFieldName='Version'")

    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("Drop View dbo.qryPartyBalances")
		Database.ExecuteNonQuery("Drop Procedure dbo.sp_ERACharges")
		Database.ExecuteNonQuery("Drop Procedure dbo.sp_PartyBalances")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1100' where DfltFieldName='Version'")
    End Sub

End Class
