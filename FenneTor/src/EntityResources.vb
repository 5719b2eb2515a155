Imports System.IO
Imports System.Reflection

''' <summary>
''' Mono's System.Data.Entity holds none of its embedded resources (the CSDL/SSDL/MSL schemas and
''' the SqlClient provider manifest), so no model can load there. Register answers the runtime's
''' request for them from the .NET Framework reference copy of System.Data.Entity that the build
''' puts in the EntityResources folder beside this library.
''' </summary>
Public Module EntityResources

    Private _blnRegistered As Boolean
    Private _asmResources As Assembly

    ''' <summary>
    ''' Call once before the first ObjectContext or EntityConnection is made. Does nothing more
    ''' when called again.
    ''' </summary>
    Public Sub Register()
        If _blnRegistered Then Return
        _blnRegistered = True
        AddHandler AppDomain.CurrentDomain.ResourceResolve, AddressOf OnResourceResolve
    End Sub

    Private Function OnResourceResolve(ByVal sender As Object, ByVal args As ResolveEventArgs) As Assembly
        If args.Name Is Nothing OrElse Not args.Name.StartsWith("System.Data.Resources.") Then Return Nothing
        If _asmResources Is Nothing Then
            ' CodeBase, not Location: a shadow-copied library (as test runners load it) has no folder beside it.
            Dim strFolder As String = Path.GetDirectoryName(New Uri(GetType(EntityResources).Assembly.CodeBase).LocalPath)
            Dim strPath As String = Path.Combine(Path.Combine(strFolder, "EntityResources"), "System.Data.Entity.dll")
            If Not File.Exists(strPath) Then Return Nothing
            _asmResources = Assembly.ReflectionOnlyLoadFrom(strPath)
        End If
        Return _asmResources
    End Function

End Module
