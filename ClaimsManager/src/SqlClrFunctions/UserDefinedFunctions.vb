Imports ClaimsManager
Imports System.Data.Entity
Imports System.Data.SqlClient

Namespace Global.SqlClrFunctions
Partial Module UserDefinedFunctions

End Module
End Namespace
