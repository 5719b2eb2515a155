Imports System.Data.SqlClient
Imports FenneTor

''' <summary>
''' Holds process-wide settings in shared fields and builds the SQL and entity connection strings
''' from them, so the server, database, login and password must be set before any of the connection
''' methods is called.
''' </summary>
Public Class Common

    ''' <summary>
    ''' Friend, so only this assembly and, through InternalsVisibleTo, ClaimsManager.Tests can use
    ''' it.
    ''' </summary>
    Friend Enum HCFAForms
        HCFA1500
        HCFA0212
    End Enum

    ''' <summary>
    ''' As a structure it is copied on assignment, but sText is an ArrayList reference, so the
    ''' copies share one list and an item added through one copy shows in the others.
    ''' </summary>
    Public Structure strucValidityCheck
        Public sStatus As String
        Public sText As ArrayList
        Public sError As String
    End Structure

    ''' <summary>
    ''' Shared fields live for the whole process and every caller sees the same values; startup
    ''' fills the server and database names from the -s and -d arguments, and they are Nothing until
    ''' something sets them.
    ''' </summary>
    Private Shared _sqlServerName As String
    Private Shared _sqlServerLogin As String = "OTMaster"
    Private Shared _sqlServerPassword As String = "<password>"
    Private Shared _sqlDatabaseName As String
    Private Shared _OTUser As String
    Private Shared _AlertError As String
    Private Shared _ElectronicErrors As String
    Private Shared _ElectronicErrorsDetail As String

    ''' <summary>
    ''' UsingICD10 resets and sets this from the database, and usingOldICD9Codes reads it, so
    ''' UsingICD10 has to run before that check to be reflected in it.
    ''' </summary>
    Private Shared _isUsingICD10 As Boolean
    Private Shared _isCLIAClaim As Boolean 'aded in cm rev 10

    Private Shared _printBox29 As Boolean
    Public Shared Property printBox29() As Boolean
        Get
            Return _printBox29
        End Get
        Set(ByVal value As Boolean)
            _printBox29 = value
        End Set
    End Property

    Public Shared Property isCLIAClaim() As Boolean
        Get
            Return _isCLIAClaim
        End Get
        Set(ByVal value As Boolean)
            _isCLIAClaim = value
        End Set
    End Property

    ''' <summary>
    ''' We need to use this to determine X12 file names
    ''' </summary>
    Public Shared Property isUsingICD10() As Boolean
        Get
            Return _isUsingICD10
        End Get
        Set(ByVal value As Boolean)
            _isUsingICD10 = value
        End Set
    End Property
    ''' <summary>
    ''' Two separate flags; nothing here keeps them from both being True or both being False.
    ''' </summary>
    Private Shared _isProcessedUsingICD9 As Boolean
    Private Shared _isProcessedUsingICD10 As Boolean

    Public Shared Property isProcessedUsingICD9() As Boolean
        Get
            Return _isProcessedUsingICD9
        End Get
        Set(ByVal value As Boolean)
            _isProcessedUsingICD9 = value
        End Set
    End Property

    Public Shared Property isProcessedUsingICD10() As Boolean
        Get
            Return _isProcessedUsingICD10
        End Get
        Set(ByVal value As Boolean)
            _isProcessedUsingICD10 = value
        End Set
    End Property

    ''' <summary>
    ''' Independent flags, like the ICD pair above; setting one does not clear the other.
    ''' </summary>
    Private Shared _isPaperSortedByProvider As Boolean
    Private Shared _isPaperSortedByPatient As Boolean
    Public Shared Property isPaperSortedByProvider() As Boolean
        Get
            Return _isPaperSortedByProvider
        End Get
        Set(ByVal value As Boolean)
            _isPaperSortedByProvider = value
        End Set
    End Property
    Public Shared Property isPaperSortedByPatient() As Boolean
        Get
            Return _isPaperSortedByPatient
        End Get
        Set(ByVal value As Boolean)
            _isPaperSortedByPatient = value
        End Set
    End Property

    ''' <summary>
    ''' Test mode unless the startup -m argument selects production.
    ''' </summary>
    Private Shared _filingmode As ClaimMode = ClaimMode.T
    Public Shared Property FilingMode() As ClaimMode
        Get
            Return _filingmode
        End Get
        Set(ByVal value As ClaimMode)
            _filingmode = value
        End Set
    End Property

    Public Shared Property SqlServerName() As String
        Get
            Return _sqlServerName
        End Get
        Set(ByVal value As String)
            _sqlServerName = value
        End Set
    End Property

    Public Shared Property SqlServerLogin() As String
        Get
            Return _sqlServerLogin
        End Get
        Set(ByVal value As String)
            _sqlServerLogin = value
        End Set
    End Property

    Public Shared Property SqlServerPassword() As String
        Get
            Return _sqlServerPassword
        End Get
        Set(ByVal value As String)
            _sqlServerPassword = value
        End Set
    End Property

    Public Shared Property SqlDatabaseName() As String
        Get
            Return _sqlDatabaseName
        End Get
        Set(ByVal value As String)
            _sqlDatabaseName = value
        End Set
    End Property

    Public Shared Property OTUser() As String
        Get
            Return _OTUser
        End Get
        Set(ByVal value As String)
            _OTUser = value
        End Set
    End Property

    Public Shared Property AlertError() As String
        Get
            Return Common._AlertError
        End Get
        Set(ByVal value As String)
            Common._AlertError = value
        End Set
    End Property

    Public Shared Property ElectronicErrors() As String
        Get
            Return _ElectronicErrors
        End Get
        Set(value As String)
            Common._ElectronicErrors = value
        End Set
    End Property

    Public Shared Property ElectronicErrorsDetail() As String
        Get
            Return _ElectronicErrorsDetail
        End Get
        Set(value As String)
            Common._ElectronicErrorsDetail = value
        End Set
    End Property


    ''' <summary>
    ''' IMPORTANT: Place here the Entity to be used by the EDI.
    ''' This format is created with the "Add New Item" -> New ADO.NET Entity Model
    ''' when creating a project.  When a connection already exists in the
    ''' app.config, Visual Studio uses the name that is in the app.config.
    ''' In the properties of the ADO.NET Entity Model there is a "Metadata
    ''' Artifact Processing" property that must be set to "Embedded Resource".
    ''' </summary>
    Public Shared Function GetElecClaimEntityConnection() As String
        Return GetEntityConnection("ElectronicClaimEntities")
    End Function

    Public Shared Function GetSettingsConnection() As String
        ' GetEntityConnection maps both "SettingsEntities" and "SettingsModel" to the same
        ' settings metadata.
        Return GetEntityConnection("SettingsEntities")
    End Function

    Public Shared Function GetPaperClaimEntityConnection() As String
        Return GetEntityConnection("PaperClaimEntities")
    End Function

    Public Shared Function GetOTEntityConnection() As String
        Return GetEntityConnection("OTEntities")
    End Function

    Public Shared Function GetUtilsEntityConnection() As String
        Return GetEntityConnection("OTUtils")
    End Function

    ''' <summary>
    ''' Builds a SQL Server login connection string from the shared settings, then wraps it in an
    ''' entity connection string whose metadata names the csdl, ssdl and msl resources for the given
    ''' entity name; a name that matches no branch leaves Metadata unset.
    ''' </summary>
    Public Shared Function GetEntityConnection(ByVal entityname As String) As String
        ' Mono's System.Data.Entity lacks its schema resources; this supplies them before a context is built.
        FenneTor.EntityResources.Register()
        Dim sqlbuilder As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()
        Dim providerName As String = "System.Data.SqlClient"
        Dim connStr As String
        sqlbuilder.DataSource = _sqlServerName
        sqlbuilder.InitialCatalog = _sqlDatabaseName
        ' SQL authentication is used, which is why the shared login and password go into the
        ' string.
        sqlbuilder.IntegratedSecurity = False
        sqlbuilder.UserID = _sqlServerLogin
        sqlbuilder.Password = _sqlServerPassword
        ' MultipleActiveResultSets lets several readers stay open on one connection at the same
        ' time.
        sqlbuilder.MultipleActiveResultSets = True
        connStr = sqlbuilder.ToString()
        Dim entityBuilder As New EntityClient.EntityConnectionStringBuilder()
        entityBuilder.Provider = providerName
        entityBuilder.ProviderConnectionString = connStr
        ' Example: "OTEntities" gets the three OTModel resources and "OTUtils" the three OTUtil
        ' ones; each name must match exactly to get any metadata.
        If entityname = "ElectronicClaimEntities" Then
            entityBuilder.Metadata = "res://*/ElectClaimsModel.csdl|res://*/ElectClaimsModel.ssdl|res://*/ElectClaimsModel.msl"
        ElseIf entityname = "PaperClaimEntities" Then
            entityBuilder.Metadata = "res://*/PaperClaimsModel.csdl|res://*/PaperClaimsModel.ssdl|res://*/PaperClaimsModel.msl"
        ElseIf entityname = "OTEntities" Then
            entityBuilder.Metadata = "res://*/OTModel.csdl|res://*/OTModel.ssdl|res://*/OTModel.msl"
        ElseIf entityname = "OTUtils" Then
            entityBuilder.Metadata = "res://*/OTUtil.csdl|res://*/OTUtil.ssdl|res://*/OTUtil.msl"
        ElseIf entityname = "RemitsEntities" Then
            entityBuilder.Metadata = "res://*/RemitsModel.csdl|res://*/RemitsModel.ssdl|res://*/RemitsModel.msl"
        ElseIf entityname = "PaymentEntities" Then
            entityBuilder.Metadata = "res://*/PaymentsModel.csdl|res://*/PaymentsModel.ssdl|res://*/PaymentsModel.msl"
        ElseIf entityname = "ClientChargeEntities" Then
            entityBuilder.Metadata = "res://*/ClientChargeDist.csdl|res://*/ClientChargeDist.ssdl|res://*/ClientChargeDist.msl"
        ElseIf entityname = "SettingsModel" OrElse entityname = "SettingsEntities" Then
            entityBuilder.Metadata = "res://*/SettingsModel.csdl|res://*/SettingsModel.ssdl|res://*/SettingsModel.msl"
        End If
        Return entityBuilder.ToString()
    End Function

    ''' <summary>
    ''' Gives the same SQL string that GetEntityConnection builds, without the entity wrapper, for
    ''' plain SqlConnection use such as UsingICD10.
    ''' </summary>
    Public Shared Function GetDatasetConnection() As String
        Dim sqlbuilder As SqlConnectionStringBuilder = New SqlConnectionStringBuilder()

        Dim providerName As String = "System.Data.SqlClient"
        Dim connStr As String

        sqlbuilder.DataSource = _sqlServerName
        sqlbuilder.InitialCatalog = _sqlDatabaseName
        sqlbuilder.IntegratedSecurity = False
        sqlbuilder.UserID = _sqlServerLogin
        sqlbuilder.Password = _sqlServerPassword
        sqlbuilder.MultipleActiveResultSets = True
        connStr = sqlbuilder.ToString()
        Return connStr
    End Function

    ''' <summary>
    ''' Reads the distribution's charge, so disdetails.Charge must not be Nothing; returns False
    ''' when the charge has diagnosis pointers while ICD-10 is off, or when the charge has
    ''' isICDBlock12 set, and True otherwise.
    ''' </summary>
    Friend Shared Function usingOldICD9Codes(ByVal disdetails As DistributionDetails) As Boolean
        Dim charge As FenneTor.ClientTransaction
        charge = disdetails.Charge
        ' And evaluates both sides; pointers present with isUsingICD10 True skip this branch and
        ' fall through to the isICDBlock12 test.
        If Not IsNothing(charge.CtrnDiagnosisPointers) And isUsingICD10 = False Then
            Return False
        ElseIf charge.isICDBlock12 = True Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Sets the shared isUsingICD10 flag from the DefaultFieldValues row named UseICD10.
    ''' </summary>
    Friend Shared Sub UsingICD10()
        Dim sqlConn As New SqlConnection(GetDatasetConnection)
        Dim sqlComm As New SqlCommand("SELECT DfltFieldName, DfltValue FROM DefaultFieldValues WHERE DfltFieldName='UseICD10'", sqlConn)
        ' Reset before the query, so a missing row or a failed query leaves ICD-10 off; if Open or
        ' the read throws, the exception leaves this method after Finally has disposed the
        ' connection and command.
        isUsingICD10 = False

        Try
            sqlConn.Open()
            Using reader As SqlDataReader = sqlComm.ExecuteReader()
                While reader.Read()
                    ' Any row whose value compares equal to 1 turns the flag on, and no row turns
                    ' it back off.
                    If reader.Item("DfltValue") = 1 Then isUsingICD10 = True
                End While
            End Using
        Finally
            sqlConn.Dispose()
            sqlComm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Appends one time-stamped line to ClaimsManager.log in the application folder.
    ''' </summary>
    Public Shared Sub WriteLogEntry(ByVal message As String)
        ' AppendAllText creates the file when it is absent; any IO error goes to the caller.
        System.IO.File.AppendAllText(AppDomain.CurrentDomain.BaseDirectory & "ClaimsManager.log", Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & message & vbCrLf)
    End Sub

    ''' <summary>
    ''' Returns a path in the first Company row's CompNSFFileName folder that does not yet exist, or
    ''' Nothing when all ten thousand names for the current minute are taken.
    ''' </summary>
    Public Shared Function GetEClaimFilePath() As String
        Using ent As New FenneTor.OTEntities(GetOTEntityConnection)
            ' First throws when the Companies table has no rows.
            Dim c As FenneTor.Company = (From c1 In ent.Companies Select c1).First

            Dim filepath As String = c.CompNSFFileName
            ' Adds a trailing backslash so the file name joins onto the folder; an empty folder
            ' name makes Substring throw here.
            If Not filepath.Substring(filepath.Length - 1) = "\" Then
                filepath = filepath & "\"
            End If
            ' yyMMddHHmm gives ten digits to the minute, so calls within the same minute share
            ' this prefix and differ only by the counter.
            Dim f As String = Now.ToString("yyMMddHHmm")
            For i = 0 To 9999
                ' Counter 0 becomes 0000 and 37 becomes 0037, so each name is the ten-digit stamp,
                ' four counter digits and .837; the first counter whose file does not exist is
                ' returned.
                Dim tfp As String = filepath & f & String.Format("{0:0000}", (i)) & ".837"
                If Not System.IO.File.Exists(tfp) Then Return tfp
            Next
        End Using
        Return Nothing
    End Function

End Class
