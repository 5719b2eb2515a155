' Defines a settings entity that extends ProvInsrSetting without adding members, with a factory
' that sets only the inherited ProvInsId.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="ProvAllInsrSettings"),  _
 DataContract(IsReference:=true)>  _
Public Class ProvAllInsrSettings
    Inherits ProvInsrSetting
    '''<summary>
    '''Create a new ProvAllInsrSettings object.
    '''</summary>
    '''<param name="provInsId">Initial value of the ProvInsId property.</param>
    Public Shared Function CreateProvAllInsrSettings(ByVal provInsId As Global.System.Int32) As ProvAllInsrSettings
        ' ProvInsId comes from the base type, so the base type's setter rules apply to this value
        ' unchanged.
        Dim provAllInsrSettings As New ProvAllInsrSettings()
        provAllInsrSettings.ProvInsId = provInsId
        Return provAllInsrSettings
    End Function

End Class
