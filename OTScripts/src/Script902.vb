' Migration 902 changes Clients.ClntExcludCallInd from Single to Int16, adds three call-related
' Clients columns, and creates and fills the CourtesyCallCodes lookup table before stamping
' Version 902. Down undoes each step and resets Version to 901. It needs 901 to have run first,
' because it copies from the column that 901 added.
Imports Migrator.Framework

<Migration(902)> Public Class script902 : Inherits Migration

#Region "Migration"

  Public Overrides Sub Up()
    ' Add a temp column to covert the ClntExcludCallInd
    Database.AddColumn("Clients", "ClntExcludCallInd_TEMP", DbType.Int16)
    ' The copy must run before the old column is dropped, and the NULL update that follows makes
    ' every client that had no value end up with 0.
    Database.ExecuteNonQuery("Update Clients Set ClntExcludCallInd_TEMP = ClntExcludCallInd")
    Database.ExecuteNonQuery("Update Clients Set ClntExcludCallInd_TEMP = 0 WHERE ClntExcludCallInd_TEMP is NULL")
    Database.RemoveColumn("Clients", "ClntExcludCallInd")
    Database.RenameColumn("Clients", "ClntExcludCallInd_TEMP", "ClntExcludCallInd")

    Database.AddColumn("Clients", "ClntCallPhoneNumber", DbType.String, 15, ColumnProperty.Null)
    Database.AddColumn("Clients", "ClntCallTextNumber", DbType.String, 15, ColumnProperty.Null)
    Database.AddColumn("Clients", "ClntCallReminderType", DbType.Int16)

    Database.AddTable("CourtesyCallCodes", _
            New Column("CallService", DbType.String, 2), _
            New Column("CallCode", DbType.String, 20), _
            New Column("CallDescription", DbType.String, 100), _
            New Column("CallCategory", DbType.Int16, ColumnProperty.Null))

    ' These inserts list no columns, so each value relies on the AddTable column order of
    ' CallService, CallCode, CallDescription, CallCategory; for example, 'Busy' gets code 103 and
    ' category 4, the same category as codes 104 and 105.
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','101','Answered by phone',1)")
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','102','Answered by machine',1)")
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','103','Busy',4)")
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','104','No answer',4)")
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','105','Disconnected',4)")
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','106','Confirmed',2)")
    Database.ExecuteNonQuery("insert into CourtesyCallCodes values ('CP','107','Cancelled/Request Reschedule',3)")

    Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='902' where DfltFieldName='Version'")
  End Sub

  Public Overrides Sub Down()
    ' Add a temp column to covert the ClntExcludCallInd
    Database.AddColumn("Clients", "ClntExcludCallInd_TEMP", DbType.Single)
    ' No NULL fill is needed on the way back, because Up already set empty values to 0 in the
    ' Int16 column.
    Database.ExecuteNonQuery("Update Clients Set ClntExcludCallInd_TEMP = ClntExcludCallInd")
    Database.RemoveColumn("Clients", "ClntExcludCallInd")
    Database.RenameColumn("Clients", "ClntExcludCallInd_TEMP", "ClntExcludCallInd")

    Database.RemoveColumn("Clients", "ClntCallPhoneNumber")
    Database.RemoveColumn("Clients", "ClntCallTextNumber")
    Database.RemoveColumn("Clients", "ClntCallReminderType")

    ' Dropping the table also removes the seven seeded code rows, and Up inserts them again if it
    ' is rerun.
    Database.RemoveTable("CourtesyCallCodes")

    Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='901' where DfltFieldName='Version'")
  End Sub

#End Region

End Class
