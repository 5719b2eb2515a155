' Migration 903 adds indicator and group columns to Clients, Providers, ClientTransactions and
' Company, and creates three tables for client groups, group members and group appointments, then
' stamps Version 903. Down drops every added column and table and resets Version to 902. The new
' tables hold GrpID, ClntID, TranID and ProvID as plain Int32 columns, and no foreign keys linking
' them are declared here.
Imports Migrator.Framework

<Migration(903)> Public Class script903 : Inherits Migration

#Region "Migration"

  Public Overrides Sub Up()
    ' The Int16 columns in this script are added without ColumnProperty.Null, unlike the String
    ' columns.
    Database.AddColumn("Clients", "ClntReferringMDType", DbType.Int16)

    Database.AddColumn("Clients", "ClntWaitListInd", DbType.Int16)

    Database.AddColumn("Providers", "ProvPrintNPIOnBillInd", DbType.Int16)

    Database.AddColumn("ClientTransactions", "Appt_status", DbType.Int16)

    ' Group Transactions
    Database.AddColumn("ClientTransactions", "GroupCtrnId", DbType.Int16)
    Database.AddColumn("ClientTransactions", "GroupName", DbType.String, 50, ColumnProperty.Null)

    Database.AddColumn("Company", "GEDISwitchUserID", DbType.String, 50, ColumnProperty.Null)
    Database.AddColumn("Company", "GEDIUserPass", DbType.String, 50, ColumnProperty.Null)

    Database.AddColumn("Company", "CompBillPrintFutApptsInd", DbType.Int16)

    ' Group Appointments
    Database.AddTable("ClientGroups", _
             New Column("GrpID", DbType.Int32, ColumnProperty.Identity), _
             New Column("GrpName", DbType.String, 50, ColumnProperty.Null), _
             New Column("GrpActiveInd", DbType.Int16), _
             New Column("GrpLeader", System.Data.DbType.Int32), _
             New Column("TranID", DbType.Int32))

    ' Each row ties a ClntID to a GrpID with start and end dates and its own active flag, and no
    ' key column is declared on this table.
    Database.AddTable("ClientGroupMembers", _
            New Column("ClntID", System.Data.DbType.Int32), _
            New Column("GrpID", System.Data.DbType.Int32), _
            New Column("GrpStartDate", System.Data.DbType.DateTime), _
            New Column("GrpEndDate", System.Data.DbType.DateTime), _
            New Column("ClntGrpActiveInd", System.Data.DbType.Int16))

    ' GroupDate and GroupTime are separate DateTime columns and GroupDuration is an Int32, while
    ' GroupApptID is the identity column, as GrpID is in ClientGroups.
    Database.AddTable("AppointmentsGroup", _
            New Column("GroupApptID", System.Data.DbType.Int32, ColumnProperty.Identity), _
            New Column("GroupDate", System.Data.DbType.DateTime), _
            New Column("GroupName", DbType.String, 50, ColumnProperty.Null), _
            New Column("GroupTime", System.Data.DbType.DateTime), _
            New Column("GroupDuration", DbType.Int32), _
            New Column("TranID", System.Data.DbType.Int32), _
            New Column("ProvID", System.Data.DbType.Int32), _
            New Column("GrpID", System.Data.DbType.Int32))

    ' The Version value is set to 903 to match the Migration attribute.
    Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='903' where DfltFieldName='Version'")
  End Sub

  Public Overrides Sub Down()
    Database.RemoveColumn("Clients", "ClntReferringMDType")
    Database.RemoveColumn("Clients", "ClntWaitListInd")
    Database.RemoveColumn("Providers", "ProvPrintNPIOnBillInd")
    Database.RemoveColumn("ClientTransactions", "Appt_status")
    Database.RemoveColumn("ClientTransactions", "GroupCtrnId")
    Database.RemoveColumn("ClientTransactions", "GroupName")
    Database.RemoveColumn("Company", "GEDISwitchUserID")
    Database.RemoveColumn("Company", "GEDIUserPass")
    Database.RemoveColumn("Company", "CompBillPrintFutApptsInd")
    ' The tables are dropped in the order they were created, which works because Up declares no
    ' constraints between them.
    Database.RemoveTable("ClientGroups")
    Database.RemoveTable("ClientGroupMembers")
    Database.RemoveTable("AppointmentsGroup")

    Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='902' where DfltFieldName='Version'")
  End Sub

#End Region

End Class
