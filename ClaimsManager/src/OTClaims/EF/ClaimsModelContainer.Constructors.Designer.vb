Option Strict On
Option Explicit On

Imports System.Data.Objects

Namespace Global.OTClaims.EF
Partial Class ClaimsModelContainer
    Inherits ObjectContext

    #Region "Constructors"

    ''' <summary>
    ''' Initialize a new ClaimsModelContainer object.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "ClaimsModelContainer")
        OnContextCreated()
    End Sub

    #End Region

End Class
End Namespace
