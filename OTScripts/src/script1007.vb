' Adds Company.CompFTPFldrPath and fills it for existing rows before recording version 1007.
Imports Migrator.Framework
Imports System.Data

<Migration(1007)> Public Class script1007 : Inherits Migration


    Public Overrides Sub Up()
        Database.AddColumn("Company", "CompFTPFldrPath", DbType.String, 100, ColumnProperty.Null)
        Database.ExecuteNonQuery("Update Company set CompFTPFldrPath='/SendFiles' WHERE ((CompFTPFldrPath is null) and (CompFTPHost like '%availity%'))")
        ' This update runs after the host-specific one, so only rows still NULL, whose host did
        ' not match that pattern, receive '/Claims'. Reversing the order would leave no NULL rows
        ' for the first update to set.
        Database.ExecuteNonQuery("Update Company set CompFTPFldrPath='/Claims' WHERE CompFTPFldrPath is null")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1007' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1006' where DfltFieldName='Version'")
    End Sub

End Class
