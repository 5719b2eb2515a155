' Widens PaperClaimServiceLines.bx24DiagPointer to nullable nvarchar(4) and records 1002 as the
' version; Down only restores the version value.
Imports Migrator.Framework

<Migration(1002)> Public Class script1002 : Inherits Migration

    Public Overrides Sub Up()
        Database.ExecuteNonQuery("Alter Table PaperClaimServiceLines Alter Column [bx24DiagPointer] nvarchar(4) NULL")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1002' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1001' where DfltFieldName='Version'")
    End Sub

End Class
