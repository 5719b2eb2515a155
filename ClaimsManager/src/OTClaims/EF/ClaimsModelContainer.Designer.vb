Option Strict On
Option Explicit On

Imports ClaimsManager
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization

Namespace Global.OTClaims.EF
Partial Class ClaimsModelContainer
    Inherits ObjectContext

    #Region "Extension Methods"
    Private Sub OnContextCreated()
        Me.CommandTimeout = 0
    End Sub
    #End Region

End Class
End Namespace
