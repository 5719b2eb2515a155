' Adds a nullable 50-character CompFTPPort column to Company and records version 1006; Down only
' restores the version value and leaves the column in place.
Imports Migrator.Framework
Imports System.Data

<Migration(1006)> Public Class script1006 : Inherits Migration

    Public Overrides Sub Up()
        Database.AddColumn("Company", "CompFTPPort", DbType.String, 50, ColumnProperty.Null)
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1006' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1005' where DfltFieldName='Version'")
    End Sub

End Class
