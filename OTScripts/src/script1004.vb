' Sets ClaimSubmStatus to 1 on transactions that already have a primary filed date. It then adds
' PaperClaimBilling.OTOtherPolID, fills it from the other charge distributions of each billing's
' transactions, and records version 1004.
Imports Migrator.Framework
Imports System.Data

<Migration(1004)> Public Class script1004 : Inherits Migration

    Public Overrides Sub Up()
        'set a default claimsubmstatus value for all those <> null insurancefileddate

        Database.ExecuteNonQuery("update ClientTransactions Set ClaimSubmStatus = 1 where CtrnInsrFiledPrimeDate Is Not NULL")

        Database.AddColumn("PaperClaimBilling", "OTOtherPolID", DbType.Int32, ColumnProperty.Null)

        Dim SqlStmt As String
        ' For billings with bx9d set, the service line's distribution leads to its transaction,
        ' and any other distribution of that transaction with cpolID above 0 supplies the policy.
        ' For example, a line on distribution 10, whose transaction also has distribution 11 with
        ' cpolID 5, gets OTOtherPolID 5. If several distributions qualify, only one of their
        ' values is written.
        SqlStmt = "update PaperClaimBilling"
        SqlStmt &= " SET OTOtherPolID = secccdis.CpolID"
        SqlStmt &= " from PaperClaimBilling as billing join PaperClaimServiceLines as services on billing.BillingKey= services.BillingKey"
        SqlStmt &= " join CtrnChargeDistributions as priccdis on priccdis.ccdiid= services.OTDistID"
        SqlStmt &= " join ClientTransactions as Ctrn on ctrn.Ctrnid = priccdis.ctrnid"
        SqlStmt &= " join CtrnChargeDistributions as secccdis on secccdis.ctrnid= ctrn.Ctrnid and secccdis.ccdiid <> priccdis.ccdiid and secccdis.cpolID >0"
        SqlStmt &= " where bx9d Is Not NULL"

        Database.ExecuteNonQuery(SqlStmt)

        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1004' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1003' where DfltFieldName='Version'")
    End Sub

End Class
