' Stands in for Migrator.Framework's ITransformationProvider and its SQL Server provider: builds SQL Server DDL and runs it over System.Data.SqlClient.
Imports System.Data.SqlClient
Imports System.Text

Namespace Migrator.Framework

    ''' <summary>
    ''' The schema and SQL calls a migration makes through its Database property.
    ''' </summary>
    Public Interface ITransformationProvider
        Sub AddTable(ByVal name As String, ByVal ParamArray columns As Column())
        Sub RemoveTable(ByVal name As String)
        Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType)
        Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal size As Integer)
        Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal [property] As ColumnProperty)
        Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal size As Integer, ByVal [property] As ColumnProperty)
        Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal defaultValue As Object)
        Sub RemoveColumn(ByVal table As String, ByVal column As String)
        Sub RenameColumn(ByVal table As String, ByVal oldName As String, ByVal newName As String)
        Sub AddPrimaryKey(ByVal name As String, ByVal table As String, ByVal ParamArray columns As String())
        Function ExecuteNonQuery(ByVal sql As String) As Integer
        Function ExecuteQuery(ByVal sql As String) As IDataReader
    End Interface

    ''' <summary>
    ''' SQL Server provider over one open connection and the transaction of the running migration.
    ''' Adds skip what already exists; a missing table makes RemoveTable fail.
    ''' </summary>
    Public Class SqlServerTransformationProvider
        Implements ITransformationProvider

        Private ReadOnly _cnn As SqlConnection
        Public Property Transaction As SqlTransaction

        Public Sub New(ByVal cnn As SqlConnection)
            _cnn = cnn
        End Sub

        Public Sub AddTable(ByVal name As String, ByVal ParamArray columns As Column()) Implements ITransformationProvider.AddTable
            If TableExists(name) Then Return
            Dim lstCols As New List(Of String)
            For Each col As Column In columns
                lstCols.Add(ColumnSql(col.Name, col.Type, col.Size, col.ColumnProperty, Nothing))
            Next
            ExecuteNonQuery("CREATE TABLE [" & name & "] (" & String.Join(", ", lstCols) & ")")
        End Sub

        Public Sub RemoveTable(ByVal name As String) Implements ITransformationProvider.RemoveTable
            ExecuteNonQuery("DROP TABLE [" & name & "]")
        End Sub

        Public Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType) Implements ITransformationProvider.AddColumn
            AddColumnSql(table, column, type, 0, ColumnProperty.None, Nothing)
        End Sub

        Public Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal size As Integer) Implements ITransformationProvider.AddColumn
            AddColumnSql(table, column, type, size, ColumnProperty.None, Nothing)
        End Sub

        Public Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal [property] As ColumnProperty) Implements ITransformationProvider.AddColumn
            AddColumnSql(table, column, type, 0, [property], Nothing)
        End Sub

        Public Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal size As Integer, ByVal [property] As ColumnProperty) Implements ITransformationProvider.AddColumn
            AddColumnSql(table, column, type, size, [property], Nothing)
        End Sub

        Public Sub AddColumn(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal defaultValue As Object) Implements ITransformationProvider.AddColumn
            AddColumnSql(table, column, type, 0, ColumnProperty.None, defaultValue)
        End Sub

        Private Sub AddColumnSql(ByVal table As String, ByVal column As String, ByVal type As DbType, ByVal size As Integer, ByVal [property] As ColumnProperty, ByVal defaultValue As Object)
            If ColumnExists(table, column) Then Return
            ExecuteNonQuery("ALTER TABLE [" & table & "] ADD " & ColumnSql(column, type, size, [property], defaultValue))
        End Sub

        ''' <summary>
        ''' Drops the column's DEFAULT constraints first; SQL Server refuses to drop a column that has one.
        ''' </summary>
        Public Sub RemoveColumn(ByVal table As String, ByVal column As String) Implements ITransformationProvider.RemoveColumn
            If Not ColumnExists(table, column) Then Return
            Dim lstDefaults As New List(Of String)
            Using cmd As SqlCommand = NewCommand("Select SysObjects.[Name] From SysObjects" &
                " Inner Join (Select [Name],[ID] From SysObjects Where XType = 'U') As Tab On Tab.[ID] = SysObjects.[Parent_Obj]" &
                " Inner Join sysconstraints On sysconstraints.Constid = SysObjects.[ID]" &
                " Inner Join SysColumns Col On Col.[ColID] = sysconstraints.[ColID] And Col.[ID] = Tab.[ID]" &
                " Where SysObjects.XType = 'D' And Tab.[Name] = @Table And Col.[Name] = @Column")
                cmd.Parameters.AddWithValue("@Table", table)
                cmd.Parameters.AddWithValue("@Column", column)
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        lstDefaults.Add(dr.GetString(0))
                    End While
                End Using
            End Using
            For Each strName As String In lstDefaults
                ExecuteNonQuery("ALTER TABLE [" & table & "] DROP CONSTRAINT [" & strName & "]")
            Next
            ExecuteNonQuery("ALTER TABLE [" & table & "] DROP COLUMN [" & column & "]")
        End Sub

        Public Sub RenameColumn(ByVal table As String, ByVal oldName As String, ByVal newName As String) Implements ITransformationProvider.RenameColumn
            ExecuteNonQuery("EXEC sp_rename '" & table & "." & oldName & "', '" & newName & "', 'COLUMN'")
        End Sub

        Public Sub AddPrimaryKey(ByVal name As String, ByVal table As String, ByVal ParamArray columns As String()) Implements ITransformationProvider.AddPrimaryKey
            If Count("Select Count(*) From SysObjects Where [Name] = @Name", "@Name", name) > 0 Then Return
            ExecuteNonQuery("ALTER TABLE [" & table & "] ADD CONSTRAINT [" & name & "] PRIMARY KEY ([" & String.Join("], [", columns) & "])")
        End Sub

        Public Function ExecuteNonQuery(ByVal sql As String) As Integer Implements ITransformationProvider.ExecuteNonQuery
            Using cmd As SqlCommand = NewCommand(sql)
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqlException
                    Throw New InvalidOperationException("SQL failed: " & sql & Environment.NewLine & ex.Message, ex)
                End Try
            End Using
        End Function

        Public Function ExecuteQuery(ByVal sql As String) As IDataReader Implements ITransformationProvider.ExecuteQuery
            Return NewCommand(sql).ExecuteReader()
        End Function

        Friend Function TableExists(ByVal table As String) As Boolean
            Return Count("Select Count(*) From SysObjects Where XType = 'U' And [Name] = @Table", "@Table", table) > 0
        End Function

        Private Function ColumnExists(ByVal table As String, ByVal column As String) As Boolean
            Using cmd As SqlCommand = NewCommand("Select Count(*) From SysColumns Col Inner Join SysObjects Tab On Tab.[ID] = Col.[ID]" &
                " Where Tab.XType = 'U' And Tab.[Name] = @Table And Col.[Name] = @Column")
                cmd.Parameters.AddWithValue("@Table", table)
                cmd.Parameters.AddWithValue("@Column", column)
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        End Function

        Private Function Count(ByVal sql As String, ByVal param As String, ByVal value As String) As Integer
            Using cmd As SqlCommand = NewCommand(sql)
                cmd.Parameters.AddWithValue(param, value)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function

        Private Function NewCommand(ByVal sql As String) As SqlCommand
            Dim cmd As New SqlCommand(sql, _cnn, Transaction)
            cmd.CommandTimeout = 0
            Return cmd
        End Function

        ''' <summary>
        ''' One column definition: name, SQL Server type, NULL or IDENTITY NOT NULL, and the default.
        ''' </summary>
        Private Shared Function ColumnSql(ByVal name As String, ByVal type As DbType, ByVal size As Integer, ByVal [property] As ColumnProperty, ByVal defaultValue As Object) As String
            Dim sb As New StringBuilder("[" & name & "] " & TypeSql(type, size))
            If ([property] And ColumnProperty.Identity) <> 0 Then
                sb.Append(" IDENTITY(1,1) NOT NULL")
            Else
                ' Every column without Identity is declared NULL. This stub's ColumnProperty has
                ' no NotNull, PrimaryKey or Unique flag to set, while Migrator.NET's
                ' ColumnProperty has these flags and its providers emit NOT NULL, PRIMARY KEY or
                ' UNIQUE for them.
                sb.Append(" NULL")
            End If
            If defaultValue IsNot Nothing Then
                If TypeOf defaultValue Is String Then
                    sb.Append(" DEFAULT '" & CStr(defaultValue).Replace("'", "''") & "'")
                Else
                    sb.Append(" DEFAULT " & Convert.ToString(defaultValue, Globalization.CultureInfo.InvariantCulture))
                End If
            End If
            Return sb.ToString()
        End Function

        Private Shared Function TypeSql(ByVal type As DbType, ByVal size As Integer) As String
            Select Case type
                Case DbType.String
                    If size > 4000 Then Return "NVARCHAR(MAX)"
                    Return "NVARCHAR(" & If(size > 0, size, 255) & ")"
                Case DbType.Int16 : Return "SMALLINT"
                Case DbType.Int32 : Return "INT"
                Case DbType.Byte : Return "TINYINT"
                Case DbType.Boolean : Return "BIT"
                Case DbType.DateTime : Return "DATETIME"
                Case DbType.Currency : Return "MONEY"
                Case DbType.Single : Return "REAL"
                Case DbType.Double : Return "FLOAT"
                Case DbType.Binary : Return If(size > 0 AndAlso size <= 8000, "VARBINARY(" & size & ")", "VARBINARY(MAX)")
                ' Int64, Decimal, Guid, AnsiString and the other DbTypes not listed throw here.
                ' Migrator.NET's SQL Server dialect maps them to column types such as BIGINT,
                ' DECIMAL, UNIQUEIDENTIFIER and VARCHAR.
                Case Else
                    Throw New NotSupportedException("DbType " & type.ToString())
            End Select
        End Function

    End Class

End Namespace
