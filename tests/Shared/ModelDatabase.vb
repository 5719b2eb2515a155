Imports System.Data.EntityClient

''' <summary>
''' One fresh stand-in database for the tests of a class, with the EF4 resources registered and
''' entity connection strings made the way Common.GetEntityConnection makes them.
''' </summary>
Public Class ModelDatabase
    Implements IDisposable

    Public ReadOnly Property Db As New TestDatabase()

    Public Sub New()
        FenneTor.EntityResources.Register()
    End Sub

    Public Function EntityConnection(ByVal strModel As String) As String
        Dim entityBuilder As New EntityConnectionStringBuilder()
        entityBuilder.Provider = "System.Data.SqlClient"
        entityBuilder.ProviderConnectionString = Db.ConnectionString
        entityBuilder.Metadata = String.Format("res://*/{0}.csdl|res://*/{0}.ssdl|res://*/{0}.msl", strModel)
        Return entityBuilder.ToString()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub
End Class
