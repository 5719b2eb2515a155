' Adds nullable 10-character suffix columns to EClaimSubscriberInfo and EClaimDetails and records
' version 1008; Down resets only the version and leaves both columns in place.
Imports Migrator.Framework
Imports System.Data

<Migration(1008)> Public Class script1008 : Inherits Migration


    Public Overrides Sub Up()
        Database.AddColumn("EClaimSubscriberInfo", "SubSuffix", DbType.String, 10, ColumnProperty.Null)
        Database.AddColumn("EClaimDetails", "OtherSubSuffix", DbType.String, 10, ColumnProperty.Null)
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1008' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1007' where DfltFieldName='Version'")
    End Sub

End Class
