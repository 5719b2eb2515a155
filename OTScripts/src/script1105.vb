'  File Name: 1105.vb
'   Description: Here is a complete change history of this file:
' 4/12/2010  	        Announcement Table
' 
Imports Migrator.Framework

<Migration(1105)> Public Class script1105 : Inherits Migration

    Public Overrides Sub Up()
        ' The identity column is spelled DRARITECAnouncementsID, and the primary key below must use
        ' that exact spelling.
        Database.AddTable("DRARITECAnnouncements", _
        New Column("DRARITECAnouncementsID", DbType.Int32, ColumnProperty.Identity), _
        New Column("UserID", DbType.String, 20, ColumnProperty.Null), _
        New Column("Msgid", DbType.Int32, ColumnProperty.Null))
        Database.AddPrimaryKey("PK_DRARITECAnnouncements", "DRARITECAnnouncements", "DRARITECAnouncementsID")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1105' where DfltFieldName='Version'")

    End Sub

    Public Overrides Sub Down()
        ' Removing the table also removes its rows and primary key.
        Database.RemoveTable("DRARITECAnnouncements")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1104' where DfltFieldName='Version'")
    End Sub

End Class
