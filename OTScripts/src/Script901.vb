' Migration 901 adds nullable string columns to Company, Clients, ClientTransactions and
' InsuranceCompanies, plus one numeric column with a default, then stamps the Version row in
' DefaultFieldValues with 901. Down drops the same ten columns and resets Version to 900, so the
' two methods must be changed together whenever a column is added here.
Imports Migrator.Framework

<Migration(901)> Public Class script901 : Inherits Migration

#Region "Migration"
  Public Overrides Sub Up()
    Database.AddColumn("Company", "compHCCustID", DbType.String, 50, ColumnProperty.Null)
    Database.AddColumn("Company", "compHCInstID", DbType.String, 50, ColumnProperty.Null)
    Database.AddColumn("Company", "compHCUserID", DbType.String, 50, ColumnProperty.Null)
    Database.AddColumn("Company", "compHCPassword", DbType.String, 50, ColumnProperty.Null)
    ' Unlike the other added columns, this one is Single with a default of "0" rather than
    ' ColumnProperty.Null; script 902 later converts it to Int16.
    Database.AddColumn("Clients", "ClntExcludCallInd", DbType.Single, "0")
    Database.AddColumn("Clients", "ClntCallLanguage", DbType.String, 50, ColumnProperty.Null)
    ' This column has length 10 and no ColumnProperty.Null, unlike the other string columns added
    ' here.
    Database.AddColumn("ClientTransactions", "CtrnCallstatus", DbType.String, 10)
    Database.AddColumn("InsuranceCompanies", "InsrExclud2010AAREF", DbType.String, 1, ColumnProperty.Null)
    Database.AddColumn("InsuranceCompanies", "InsrExclud2010ABREF", DbType.String, 1, ColumnProperty.Null)
    Database.AddColumn("InsuranceCompanies", "InsrExclud2330EREF", DbType.String, 1, ColumnProperty.Null)
    ' The Version value matches the Migration attribute number, and Down writes back the previous
    ' number, 900.
    Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='901' where DfltFieldName='Version'")
  End Sub

  Public Overrides Sub Down()
    Database.RemoveColumn("Company", "compHCCustID")
    Database.RemoveColumn("Company", "compHCInstID")
    Database.RemoveColumn("Company", "compHCUserID")
    Database.RemoveColumn("Company", "compHCPassword")
    Database.RemoveColumn("Clients", "ClntExcludCallInd")
    Database.RemoveColumn("Clients", "ClntCallLanguage")
    Database.RemoveColumn("ClientTransactions", "CtrnCallstatus")

    Database.RemoveColumn("InsuranceCompanies", "InsrExclud2010AAREF")
    Database.RemoveColumn("InsuranceCompanies", "InsrExclud2010ABREF")
    Database.RemoveColumn("InsuranceCompanies", "InsrExclud2330EREF")

    Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='900' where DfltFieldName='Version'")
  End Sub

#End Region

End Class
