#Region "Common Class"
 
'-----------------------------------------------------------------
'  Class          : Common
'  Description    : This class stores variables that can be accessed from 
'                   any other class or form
'-----------------------------------------------------------------
Public Class Common

    ''' <summary>
    ''' Set from the -a startup option; stays empty if the host passes none.
    ''' </summary>
    Private Shared _applicationName As String = ""
    ''' <summary>
    ''' The data layer compares this with DBTypes. The -db option overwrites it, and an
    ''' unrecognised -db value leaves the default.
    ''' </summary>
    Private Shared _DBType As Integer = DBTypes.Access 'Default to Access
    ''' <summary>
    ''' Filled only by the -c startup option. Every data call opens its own connection from this
    ''' value.
    ''' </summary>
    Private Shared _connectionString As String = ""
    Private Shared _isDebugMode As Boolean = False
    ''' <summary>
    ''' Evaluated once, on first use of the class, relative to the executable's folder.
    ''' </summary>
    Private Shared _helpFilePath As String = My.Application.Info.DirectoryPath + "\ReportEssentials.chm"

    Public Shared Property ApplicationName() As String
        Get
            Return _applicationName
        End Get
        Set(ByVal Value As String)
            _applicationName = Value
        End Set
    End Property

    Public Shared Property DBType() As Integer
        Get
            Return _DBType
        End Get
        Set(ByVal Value As Integer)
            _DBType = Value
        End Set
    End Property

    Public Shared Property ConnectionString() As String
        ' Gets or sets the database connection string
        Get
            Return _connectionString
        End Get
        Set(ByVal Value As String)
            _connectionString = Value
        End Set
    End Property

    Public Shared Property IsDebugMode() As Boolean
        Get
            Return _isDebugMode
        End Get
        Set(ByVal Value As Boolean)
            _isDebugMode = Value
        End Set
    End Property

    Public Shared Property HelpFilePath() As String
        Get
            Return _helpFilePath
        End Get
        Set(ByVal Value As String)
            _helpFilePath = Value
        End Set
    End Property

End Class

''' <summary>
''' The values Common.DBType takes: Access (Jet SQL through OLE DB) or SQL Server.
''' </summary>
Public Enum DBTypes
    Access = 1
    SQLServer = 2
End Enum
#End Region
