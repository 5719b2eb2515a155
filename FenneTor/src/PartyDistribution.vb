Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' A PartyDistribution is a Distributions, so it can be assigned as the Disribution of a
''' PaymentAllocation. The attribute names must match the OTModel entity type for the context to
''' map this class.
''' </summary>
<Serializable(),  _
 DataContract(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="PartyDistribution")>  _
Public Class PartyDistribution
    Inherits Distributions
    '''<summary>
    '''Create a new PartyDistribution object.
    '''</summary>
    '''<param name="cCDiId">Initial value of the CCDiId property.</param>
    '''<param name="ctrnId">Initial value of the CtrnId property.</param>
    Public Shared Function CreatePartyDistribution(ByVal cCDiId As Global.System.Int32, ByVal ctrnId As Global.System.Int32) As PartyDistribution
        Dim partyDistribution As New PartyDistribution()
        partyDistribution.CCDiId = cCDiId
        partyDistribution.CtrnId = ctrnId
        Return partyDistribution
    End Function

    '''<summary>
    '''There are no comments for PartId in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartId() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._PartId
        End Get
        Set
            ' There is no equality check here, so every assignment is reported to the context,
            ' even when PartId keeps the same value.
            Me.ReportPropertyChanging("PartId")
            Me._PartId = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartId")
        End Set
    End Property
    Private _PartId As Global.System.Nullable(Of Global.System.Int32)

End Class
