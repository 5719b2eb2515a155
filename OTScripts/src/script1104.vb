'  File Name: 1104.vb
'   Description: Here is a complete change history of this file:
' 4/4/2010	   				sp_PaymentMethodsList, sp_UpdateApptChargeType
'									scheduled, budgeted, and completed
'									appointments to standard charges.
' 
Imports Migrator.Framework

''' <summary>
''' Migration 1104 adds a list of payment methods and a procedure that moves transactions with
''' status 's' in a date range from one transaction code to another.
''' </summary>
<Migration(1104)> Public Class script1104 : Inherits Migration

	Public Overrides Sub Up()
        Dim strSQL As String
        strSQL = "create PROCEDURE [dbo].[sp_PaymentMethodsList] "
        strSQL += "AS BEGIN SET NOCOUNT ON; "
        strSQL += "Select PMetID,PMetName,PMetType from PaymentMethods order by PMetID "
        strSQL += "END "
        Database.ExecuteNonQuery(strSQL)

        strSQL = "create PROCEDURE [dbo].[sp_UpdateApptChargeType] "
        strSQL += "@CurrentTranId int, @NewTranId int, @StartDate datetime, @EndDate datetime "
        strSQL += "AS BEGIN SET NOCOUNT ON; "
        strSQL += "Declare @lCount int "
        ' The count is taken before the update with the same filter, so lCount reports how many
        ' rows the update is about to change; both date bounds are inclusive, so an @EndDate at
        ' midnight takes only rows stamped exactly at that midnight on its day.
        strSQL += "SELECT @lCount = COUNT(TranId) FROM ClientTransactions WHERE (CtrnDate >= CONVERT(DATETIME, @StartDate, 102) AND CtrnDate <= CONVERT(DATETIME, @EndDate, 102)) AND (CtrnStatus = 's') and (TranId=@CurrentTranId) "
        strSQL += "Update ClientTransactions set TranId= @NewTranId FROM dbo.ClientTransactions WHERE (CtrnDate >= CONVERT(DATETIME, @StartDate, 102) AND CtrnDate <= CONVERT(DATETIME, @EndDate, 102)) AND (CtrnStatus = 's') and (TranId=@CurrentTranId) "
        strSQL += "Select @lCount as lCount "
        strSQL += "END "
        Database.ExecuteNonQuery(strSQL)

        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1104' where DfltFieldName='Version'")
    End Sub

    Public Overrides Sub Down()
        Database.ExecuteNonQuery("Drop Procedure dbo.sp_PaymentMethodsList")
        Database.ExecuteNonQuery("Drop Procedure dbo.sp_UpdateApptChargeType")
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1103' where DfltFieldName='Version'")
    End Sub

End Class
