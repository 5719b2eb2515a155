'  File Name: 1103.vb
'   Description: Here is a complete change history of this file:
' 3/24/2010  		  sp_UpdateStandardCharges
'							  ProcedureCodes effective range
'							  Client deceased
' 
Imports Migrator.Framework

''' <summary>
''' Migration 1103 adds a procedure that swaps one quick-charge code for another on all clients,
''' plus nullable range and flag columns on ProcedureCodes and a Deceased column on Clients.
''' </summary>
<Migration(1103)> Public Class script1103 : Inherits Migration

    Public Overrides Sub Up()

        'tfs 1105
        Dim strSQL As String
        strSQL = "create PROCEDURE [dbo].[sp_UpdateStandardCharges] "
        strSQL += "@CurrentSCharge varchar(10), "
        strSQL += "@NewSCharge varchar(10) AS BEGIN SET NOCOUNT ON; "
        strSQL += "Declare @bUpdated tinyint "
        strSQL += "set @bUpdated = 0 "
        ' Both codes must be non-NULL for the update to run; UpdatedFlag is then 1 even if no
        ' client held @CurrentSCharge, and 0 when either parameter was NULL.
        strSQL += "if not @CurrentSCharge is null and not @NewSCharge is null "
        strSQL += "Begin "
        strSQL += "Update dbo.Clients set TranIdQuickCharge=@NewSCharge, LastModifiedDate=getDate() "
        strSQL += "Where TranIdQuickCharge = @CurrentSCharge "
        strSQL += "set @bUpdated = 1 "
        strSQL += "End "
        strSQL += "Select @bUpdated as UpdatedFlag "
        strSQL += "END "
        Database.ExecuteNonQuery(strSQL)

        ' The new columns are nullable, so existing rows receive NULL and no default is needed.
        Database.AddColumn("ProcedureCodes", "EffectiveDate", DbType.DateTime, ColumnProperty.Null)
        Database.AddColumn("ProcedureCodes", "ExpirationDate", DbType.DateTime, ColumnProperty.Null)
        Database.AddColumn("ProcedureCodes", "AddOn", DbType.Int16, ColumnProperty.Null)

        Database.AddColumn("Clients", "Deceased", DbType.Int16, ColumnProperty.Null)

        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1103' where DfltFieldName='Version'")

    End Sub

    ''' <summary>
    ''' Down removes the columns in the reverse of the order Up added them, then drops the
    ''' procedure.
    ''' </summary>
    Public Overrides Sub Down()
        Database.RemoveColumn("Clients", "Deceased")
        Database.RemoveColumn("ProcedureCodes", "AddOn")
        Database.RemoveColumn("ProcedureCodes", "ExpirationDate")
        Database.RemoveColumn("ProcedureCodes", "EffectiveDate")
        Database.ExecuteNonQuery("drop PROCEDURE [dbo].[sp_UpdateStandardCharges]")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1102' where DfltFieldName='Version'")
    End Sub
End Class
