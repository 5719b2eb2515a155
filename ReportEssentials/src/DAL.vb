' Runs read-only SELECT queries against the report database and loads the results into DataSets or
' DataTables. Each public method builds its SQL text and hands it to NewDataAdapter, which returns
' a SqlClient or OleDb adapter. Where names are joined, the SQL uses the string-concatenation
' operator of the active database type. GetDataset and LoadTable are the general entry points,
' while the filter-list methods fill named tables of a FilterListDS supplied by the caller. The
' connection string and database type come from Common, so they must be set before a DAL is
' constructed.
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient

#Region "DAL Class"
'-----------------------------------------------------------------
'  Class/Module   : DAL
'  Description    : This class provides data services to REPORTESSENTIALS
'-----------------------------------------------------------------
Public Class DAL

    ''' <summary>
    ''' Copied once when the instance is created, so later changes to Common.ConnectionString do not
    ''' reach an existing DAL.
    ''' </summary>
    Private _connectionString As String = Common.ConnectionString
    ''' <summary>
    ''' Selects the adapter type in NewDataAdapter, but the filter methods read Common.DBType
    ''' directly for their SQL dialect. The two agree only while Common.DBType stays unchanged after
    ''' construction.
    ''' </summary>
    Private _databaseType As Int32 = Common.DBType

    Public Sub New()
    End Sub

#Region "Report Related Pubic Methods"
    '-----------------------------------------------------------------
    Public Function GetReportGroups() As DataSet

        Dim strSQL As String

        strSQL = ""
        ' Only groups whose rptTyp_ID is 0 are returned, in a single table named ReportGroupsDT.
        strSQL = strSQL + "SELECT * FROM RE_ReportGroups WHERE rptTyp_ID=0"

        Return GetDataset(strSQL, "ReportGroupsDT")

    End Function
    '-----------------------------------------------------------------
    Public Function GetReports() As DataSet

        Dim strSQL As String

        strSQL = ""
        strSQL = strSQL + "SELECT * FROM RE_Reports"

        Return GetDataset(strSQL, "ReportsDT")

    End Function

#End Region

#Region "Report Filter Related Pubic Methods"
    Public Sub GetClientFilterList(ByVal clientDS As FilterListDS, ByVal clientActiveIndicator As Integer)

        Dim strSQL As String

        strSQL = ""

        ' Jet SQL joins strings with & and SQL Server with +; either way, a client with last name
        ' Smith and first name Jan gets 'Smith, Jan' in the Client Full Name column.
        If Common.DBType = DBTypes.Access Then
            strSQL = strSQL + "SELECT ClntId AS [Client ID], ClntLastName & ', ' & ClntFirstName AS [Client Full Name] " + _
                              "FROM Clients " + _
                              " ORDER BY ClntLastName, ClntFirstName"
        Else
            strSQL = strSQL + "SELECT ClntId AS [Client ID], ClntLastName + ', ' + ClntFirstName AS [Client Full Name] " + _
                              "FROM Clients " + _
                              " ORDER BY ClntLastName, ClntFirstName"
        End If

        Using da As DbDataAdapter = NewDataAdapter(strSQL)
            ' Fill adds rows to the caller's typed table, matching columns by the aliases above;
            ' nothing is returned.
            da.Fill(clientDS.Clients)
        End Using

    End Sub

    Public Sub GetProviderList(ByVal providersDS As FilterListDS)

        Dim strSQL As String

        strSQL = ""

        If Common.DBType = DBTypes.Access Then
            strSQL = strSQL + "SELECT ProvID AS [Provider ID], ProvLastName & ', ' & ProvFirstName AS [Name] " + _
                              "FROM Providers " + _
                              "ORDER BY ProvLastName, ProvFirstName "
        Else
            strSQL = strSQL + "SELECT ProvID AS [Provider ID], ProvLastName + ', ' + ProvFirstName AS [Name] " + _
                              "FROM Providers " + _
                              "ORDER BY ProvLastName, ProvFirstName "
        End If

        Using da As DbDataAdapter = NewDataAdapter(strSQL)
            da.Fill(providersDS.Providers)
        End Using

    End Sub


    Public Sub GetInsuranceCompanyList(ByVal insuranceCompanyDS As FilterListDS)

        Dim strSQL As String

        strSQL = ""

        strSQL = strSQL + "SELECT InsrID AS [Insurance Company ID], InsrName AS [Name] " + _
                          "FROM InsuranceCompanies " + _
                          "ORDER BY InsrName "

        Using da As DbDataAdapter = NewDataAdapter(strSQL)
            da.Fill(insuranceCompanyDS.InsuranceCompanies)
        End Using

    End Sub

    Public Sub GetActionList(ByVal transactionCodesDS As FilterListDS)

        Dim strSQL As String

        strSQL = ""

        strSQL = strSQL + "SELECT TranId AS [Transaction Code ID], TranName AS [Transaction Code], TranDescription AS [Description] " + _
                          "FROM TransactionCodes " + _
                          "ORDER BY TranName  "

        Using da As DbDataAdapter = NewDataAdapter(strSQL)
            da.Fill(transactionCodesDS.TransactionCodes)
        End Using

    End Sub

    Public Sub GetUserList(ByVal userDS As FilterListDS)

        Dim strSQL As String

        strSQL = ""

        ' This test is the reverse of the other methods, so any DBType other than SQLServer gets
        ' the Access form. For example, user Lee, Ann with code AL becomes 'Lee, Ann (AL)'.
        If Common.DBType = DBTypes.SQLServer Then
            strSQL = strSQL + "select UserID As [User ID], " + _
                      "UserLastName + ', '+ UserFirstName+' ('+UserCode+')' As [Name] " + _
                      "from users " + _
                      "order by UserLastName,userFirstName"
        Else
            strSQL = strSQL + "select UserID As [User ID], " + _
                      "UserLastName & ', ' & UserFirstName & ' (' & UserCode & ')' As [Name] " + _
                      "from users " + _
                      "order by UserLastName,userFirstName"
        End If

        Using da As DbDataAdapter = NewDataAdapter(strSQL)
            da.Fill(userDS.Users)
        End Using

    End Sub

#End Region

#Region "Public General Low-Level DB Methods"
    ''' <summary>
    ''' SQL Server mode reads through SqlClient with the same connection string less its
    ''' Provider= key (OleDb is not implemented under Mono); Access mode keeps OleDb.
    ''' </summary>
    Private Function NewDataAdapter(ByVal sql As String) As DbDataAdapter
        ' Any other value, including an unset one, falls through to OleDb below.
        If _databaseType = DBTypes.SQLServer Then
            Dim csb As New DbConnectionStringBuilder()
            csb.ConnectionString = _connectionString
            ' SqlClient rejects a Provider keyword, so it is removed here: Provider=SQLOLEDB;Data
            ' Source=srv;Initial Catalog=db becomes Data Source=srv;Initial Catalog=db.
            csb.Remove("Provider")
            Return New SqlDataAdapter(sql, csb.ConnectionString)
        End If
        Return New OleDbDataAdapter(sql, _connectionString)
    End Function

    Public Function GetDataset(ByVal sql As String, ByVal tableName As String) As DataSet

        Using da As DbDataAdapter = NewDataAdapter(sql)
            Dim ds As DataSet = New DataSet
            ' The table starts empty under the caller's name, and Fill builds its columns from the
            ' query result.
            ds.Tables.Add(tableName)
            da.Fill(ds.Tables(tableName))

            ' Returning inside Using still disposes the adapter, while the DataSet stays with the
            ' caller.
            Return ds
        End Using

    End Function

    Public Sub LoadTable(ByVal sql As String, ByVal dt As DataTable, Optional ByVal parameters As Dictionary(Of String, Object) = Nothing)

        Using da As DbDataAdapter = NewDataAdapter(sql)
            If parameters IsNot Nothing Then
                For Each param As KeyValuePair(Of String, Object) In parameters
                    Dim dbParam As DbParameter = da.SelectCommand.CreateParameter()
                    ' Placeholders in sql must use the @name form. OleDb binds by position rather
                    ' than name, so in Access mode the dictionary's enumeration order must follow
                    ' the placeholder order.
                    dbParam.ParameterName = "@" & param.Key
                    dbParam.Value = param.Value
                    da.SelectCommand.Parameters.Add(dbParam)
                Next
            End If
            ' Rows are added to whatever dt already holds, so a caller wanting only fresh results
            ' must clear it first.
            da.Fill(dt)
        End Using

    End Sub

#End Region

End Class
#End Region
