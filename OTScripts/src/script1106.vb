'  File Name: 1106.vb
'   Description: Here is a complete change history of this file:
' 4/26/2010	 Index changes.
' 
Imports Migrator.Framework

''' <summary>
''' Migration 1106 adds seven nonclustered indexes over ClientTransactions, PaymentAllocations and
''' CtrnChargeDistributions, rebuilds every index on those three tables, and moves the Version value
''' to 1106.
''' </summary>
<Migration(1106)> Public Class script1106 : Inherits Migration

    Public Overrides Sub Up()
		
        ' Key order matters: an index can seek only on a leading prefix of its columns, so
        ' IX_CtrnChargeDist_DCCDiNetDue serves a filter on CtrnId, or on CtrnId and CCDiType, and
        ' can return CCDiNetDue without reading the table.
        Database.ExecuteNonQuery("Create NonClustered index IX_ClientTransactions_DAmount on ClientTransactions(ClntId,CPolId,ctrnRoleType,CtrnAmount);")
        Database.ExecuteNonQuery("Create NonClustered index IX_PaymentAllocations_DPallAmount on PaymentAllocations(CCDiId,PallAmount);")
        Database.ExecuteNonQuery("Create NonClustered index IX_CtrnChargeDist_DCCDiNetDue on CtrnChargeDistributions(CtrnId,CCDiType,CCDiNetDue);")
        Database.ExecuteNonQuery("Create NonClustered index IX_CtrnChargeDist_DCCDid on CtrnChargeDistributions(CCDiId,PartId,CPolId,CCDiType);")
        Database.ExecuteNonQuery("Create NonClustered index IX_PaymentAllocations_DPallID on PaymentAllocations(PallId,CtrnId,CCDiId,PallAmount,PallAmountToDeductible);")
        Database.ExecuteNonQuery("Create NonClustered index IX_ClientTransactions_DCtrnID on ClientTransactions(CtrnId,ClntId,PartId,CPolId,CtrnRoleType);")
        Database.ExecuteNonQuery("Create NonClustered index IX_CtrnChargeDist_DCCDIAdjustment on CtrnChargeDistributions(CtrnId,CCDiAdjustment,CCDiNetDue,CCDiAmountPaid,CCDiAmountDue);")
        ' The rebuilds run after the creates, so the new indexes are rebuilt along with every
        ' existing index on each table.
        Database.ExecuteNonQuery("ALTER INDEX ALL ON ClientTransactions REBUILD")
        Database.ExecuteNonQuery("ALTER INDEX ALL ON PaymentAllocations REBUILD")
        Database.ExecuteNonQuery("ALTER INDEX ALL ON CtrnChargeDistributions REBUILD")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1106' where DfltFieldName='Version'")

    End Sub

    ''' <summary>
    ''' Down drops the indexes by the same names Up created; running Up again without Down fails,
    ''' since CREATE INDEX rejects a name that already exists on the table.
    ''' </summary>
    Public Overrides Sub Down()
        Database.ExecuteNonQuery("DROP INDEX IX_ClientTransactions_DAmount ON ClientTransactions;")
        Database.ExecuteNonQuery("DROP INDEX IX_PaymentAllocations_DPallAmount ON PaymentAllocations;")
        Database.ExecuteNonQuery("DROP INDEX IX_CtrnChargeDist_DCCDiNetDue ON CtrnChargeDistributions;")
        Database.ExecuteNonQuery("DROP INDEX IX_CtrnChargeDist_DCCDid ON CtrnChargeDistributions;")
        Database.ExecuteNonQuery("DROP INDEX IX_PaymentAllocations_DPallID ON PaymentAllocations;")
        Database.ExecuteNonQuery("DROP INDEX IX_ClientTransactions_DCtrnID ON ClientTransactions;")
        Database.ExecuteNonQuery("DROP INDEX IX_CtrnChargeDist_DCCDIAdjustment ON CtrnChargeDistributions;")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1105' where DfltFieldName='Version'")
    End Sub

End Class
