Option Strict On
Option Explicit On

Imports System.Data.Objects
Imports System.Data.EntityClient

Namespace Global.OTClaims.EF
Partial Class ClaimsModelContainer
    Inherits ObjectContext

    #Region "Constructors"

    ''' <summary>
    ''' Initializes a new ClaimsModelContainer object using the connection string found in the 'ClaimsModelContainer' section of the application configuration file.
    ''' </summary>
    Public Sub New()
        MyBase.New("name=ClaimsModelContainer", "ClaimsModelContainer")
        OnContextCreated()
    End Sub

    ''' <summary>
    ''' Initialize a new ClaimsModelContainer object.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "ClaimsModelContainer")
        OnContextCreated()
    End Sub

    ''' <summary>
    ''' Initialize a new ClaimsModelContainer object.
    ''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "ClaimsModelContainer")
        OnContextCreated()
    End Sub

    #End Region

End Class
End Namespace
