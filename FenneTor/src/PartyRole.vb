' Maps a role that a client party can hold as an Entity Framework entity, with an integer key, two
' optional text fields and a link to many client parties. Each scalar setter wraps its store
' between ReportPropertyChanging and ReportPropertyChanged so that a tracking context sees the
' edit. The navigation property reads and replaces its collection through the entity's
' RelationshipManager under the association name OTModel.ClientPartyPartyRole.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="PartyRole"),  _
 DataContract(IsReference:=true)>  _
Public Class PartyRole
    Inherits EntityObject
    '''<summary>
    '''Create a new PartyRole object.
    '''</summary>
    '''<param name="roleId">Initial value of the RoleId property.</param>
    Public Shared Function CreatePartyRole(ByVal roleId As Global.System.Int32) As PartyRole
        ' Only the key is set here, so RoleName and RoleHCFARelationToInsured start as Nothing,
        ' which their nullable setters allow. For example, CreatePartyRole(3) gives RoleId 3 with
        ' both strings Nothing.
        Dim partyRole As New PartyRole()
        partyRole.RoleId = roleId
        Return partyRole
    End Function

    '''<summary>
    '''There are no comments for RoleId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RoleId() As Global.System.Int32
        Get
            Return Me._RoleId
        End Get
        Set
            ' Assigning the current key does nothing and raises no notifications. A real change
            ' still goes through ReportPropertyChanging, which the framework refuses for a key
            ' member of an entity that a context already tracks.
            If Me._RoleId <> value Then
                Me.ReportPropertyChanging("RoleId")
                Me._RoleId = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("RoleId")
            End If
        End Set
    End Property
    Private _RoleId As Global.System.Int32

    '''<summary>
    '''There are no comments for RoleName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoleName() As Global.System.String
        Get
            Return Me._RoleName
        End Get
        Set
            Me.ReportPropertyChanging("RoleName")
            ' The true argument marks the column nullable, so SetValidValue accepts and stores
            ' Nothing here instead of throwing.
            Me._RoleName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoleName")
        End Set
    End Property
    Private _RoleName As Global.System.String

    '''<summary>
    '''There are no comments for RoleHCFARelationToInsured in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RoleHCFARelationToInsured() As Global.System.String
        Get
            Return Me._RoleHCFARelationToInsured
        End Get
        Set
            Me.ReportPropertyChanging("RoleHCFARelationToInsured")
            Me._RoleHCFARelationToInsured = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RoleHCFARelationToInsured")
        End Set
    End Property
    Private _RoleHCFARelationToInsured As Global.System.String

    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("OTModel", "ClientPartyPartyRole", "ClientParty"),  _
     DataMemberAttribute()>  _
    Public Property ClientParty() As EntityCollection(Of ClientParty)
        Get
            ' The relationship manager creates this collection on first access and keeps handing
            ' back the same instance. Add or remove parties on it rather than replacing it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ClientParty)("OTModel.ClientPartyPartyRole", "ClientParty")
        End Get
        Set
            ' A Nothing value is ignored and the current collection stays in place. A non-null
            ' collection is attached as this end of the association through
            ' InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ClientParty)("OTModel.ClientPartyPartyRole", "ClientParty", value)
            End If
        End Set
    End Property
End Class
