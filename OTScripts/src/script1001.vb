' Widens a paper claim billing column, then replaces the default constraint on
' ClientInsurancePolicies.CpolAcceptAssign and converts that column's stored values to 'Y' or 'N'.
' Up looks up the current constraint name in the SQL Server system catalog, drops it, adds a 'Y'
' default, rewrites '0' values and fills NULLs from each client's assignment flag, then records
' 1001 as the version.
Imports Migrator.Framework
Imports System.Data

<Migration(1001)> Public Class script1001 : Inherits Migration

    Public Overrides Sub Up()
        Database.ExecuteNonQuery("Alter Table PaperClaimBilling Alter Column [bx8EmployInd] nvarchar(50) NULL")

        'This piece of code grabs the constraint and then drops it and creates a new one.
        'Since it is not working in the DB handler, then rather drop the constraint and create a new one
        Dim ConstraintName As String
        ' The query joins constraint objects to their user table and column, so it returns only
        ' constraints bound to CpolAcceptAssign on ClientInsurancePolicies.
        Dim SqlStmt As String = "Select SysObjects.[Name] As [Contraint Name] ,Tab.[Name] as [Table Name],Col.[Name] As [Column Name]"
        SqlStmt &= " From SysObjects Inner Join (Select [Name],[ID] From SysObjects Where XType = 'U') As Tab"
        SqlStmt &= " On Tab.[ID] = Sysobjects.[Parent_Obj] "
        SqlStmt &= " Inner Join sysconstraints On sysconstraints.Constid = Sysobjects.[ID] "
        SqlStmt &= " Inner Join SysColumns Col On Col.[ColID] = sysconstraints.[ColID] And Col.[ID] = Tab.[ID]"
        SqlStmt &= " where Tab.[Name] ='ClientInsurancePolicies' and Col.[Name]='CpolAcceptAssign'"
        Dim ConstraintReader As IDataReader = Database.ExecuteQuery(SqlStmt)
        ConstraintName = Nothing
        ' If several constraints match, the loop keeps the last name read and only that one is
        ' dropped; with no match the name stays Nothing and the drop is skipped.
        While ConstraintReader.Read()
            ConstraintName = ConstraintReader.GetString(0)
        End While
        ConstraintReader.Close()
        If Not ConstraintName Is Nothing Then
            ' Doubling any closing bracket keeps the name valid inside the bracket-quoted
            ' identifier.
            Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] DROP CONSTRAINT [" & ConstraintName.Replace("]", "]]") & "]")
        End If

        'create new default constraint
        Database.ExecuteNonQuery("ALTER TABLE [dbo].[ClientInsurancePolicies] ADD CONSTRAINT [DF__ClientIns__CPolAccAssnConstr] DEFAULT ('Y') FOR [CPolAcceptAssign]")


        'update cpolacceptassign to 'Y' from 0
        Database.ExecuteNonQuery("update dbo.ClientInsurancePolicies SET CPOLAcceptAssign = 'Y' where CPolAcceptAssign ='0'")

        ' A DEFAULT constraint only affects new inserts, so existing rows are rewritten here; rows
        ' whose client flag is neither 1 nor 0, or that have no matching client, keep NULL.
        Database.ExecuteNonQuery("Update ClientInsurancePolicies SET CpolAcceptAssign = 'Y' From ClientInsurancePolicies as Cpol inner join Clients on Clients.ClntId =Cpol.ClntId Where ClntAcceptAssignmentInd=1 and CpolAcceptAssign IS NULL")
        Database.ExecuteNonQuery("Update ClientInsurancePolicies SET CpolAcceptAssign = 'N' From ClientInsurancePolicies as Cpol inner join Clients on Clients.ClntId =Cpol.ClntId Where ClntAcceptAssignmentInd=0 and CpolAcceptAssign IS NULL")

        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1001' where DfltFieldName='Version'")

    End Sub

    ''' <summary>
    ''' Down only moves the version back to 1000; the column, constraint and data changes remain.
    ''' </summary>
    Public Overrides Sub Down()
        Database.ExecuteNonQuery("update DefaultFieldValues Set DfltValue='1000' where DfltFieldName='Version'")
    End Sub

End Class
