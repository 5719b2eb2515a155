' Adds PriorAuthNumber to EClaimServiceInfo, recreates the CtrnDate index on ClientTransactions,
' rebuilds every index on that table and records version 1005.
Imports Migrator.Framework
Imports System.Data

<Migration(1005)> Public Class script1005 : Inherits Migration

    Public Overrides Sub Up()

        Database.AddColumn("EClaimServiceInfo", "PriorAuthNumber", DbType.String, 50, ColumnProperty.Null)

        'Remove duplicate clienttransaction indexes and place one index on ctrndate field
        Database.ExecuteNonQuery("IF EXISTS (SELECT name from sys.indexes WHERE Name = 'ClientTrans_CtrnDate') DROP INDEX ClientTrans_CtrnDate ON ClientTransactions")
        ' The conditional drop above lets this create run even when an index of that name already
        ' exists. The drop checks sys.indexes by name only, on any table.
        Database.ExecuteNonQuery("Create NonClustered index ClientTrans_CtrnDate on ClientTransactions(CtrnDate);")

        'Rebuild all indexes on ClientTransactions
        Database.ExecuteNonQuery("ALTER INDEX ALL ON ClientTransactions REBUILD")

        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1005' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1004' where DfltFieldName='Version'")
    End Sub

End Class
