' Maps one row of the OTModel InsuranceCompany entity onto an Entity Framework EntityObject, so an
' object context can materialize, track and save it. Each scalar property keeps its value in a
' private backing field. Each write goes through ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, so the change tracker and any
' PropertyChanged listeners see the edit in that order. InsrId is the entity key and the only
' column the model marks non-nullable; every other scalar column accepts Nothing. The three
' collection properties have no fields of their own and reach related InsurancePolicy,
' ProvSpecInsrSettings and InsrHCFAOverride entities through the relationship manager inherited
' from EntityObject.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The namespace and name in EdmEntityType are the strings the framework uses to bind this class to
''' the conceptual model, so they must match the model exactly. DataContract with IsReference set to
''' True makes the data contract serializer write each object once and refer back to it afterwards.
''' That keeps any graph in which related objects point back at each other from recursing without
''' end when it is serialized.
''' </summary>
<EdmEntityType(NamespaceName:="OTModel", Name:="InsuranceCompany"), _
 Serializable(), _
 DataContract(IsReference:=True)> _
Public Class InsuranceCompany
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new InsuranceCompany object.
    '''</summary>
    '''<param name="insrId">Initial value of the InsrId property.</param>
    Public Shared Function CreateInsuranceCompany(insrId As Integer) As InsuranceCompany
        ' Only the key is set. Every other property keeps its field default, which is Nothing for
        ' strings and for nullable numbers, until it is assigned. The new object is detached, so
        ' nothing about it is tracked or saved until it is added to an object context.
        Dim company As New InsuranceCompany
        company.InsrId = insrId
        Return company
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty marks this as the identity the context uses to find and attach instances,
    ''' so within one context each InsrId stands for at most one tracked object. IsNullable false
    ''' matches the Integer type, which cannot hold Nothing anyway.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property InsrId As Integer
        Get
            Return Me._InsrId
        End Get
        Set
            ' This setter reports a change only when the new value differs, unlike the other
            ' setters in the class. Assigning 7 over 7, for example, skips both notifications
            ' entirely. Entity Framework does not let the key of a tracked, unadded entity be
            ' altered, and this guard keeps a same-value write from ever reaching that check.
            If (Me._InsrId <> Value) Then
                Me.ReportPropertyChanging("InsrId")
                ' For a non-nullable Integer, SetValidValue returns the value as given. The call
                ' keeps this write path in the same form as the other properties.
                Me._InsrId = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("InsrId")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until the factory, a caller or materialization from the database assigns a key.
    ''' </summary>
    Private _InsrId As Integer

    ''' <summary>
    ''' IsNullable true in the attribute must agree with the true passed to SetValidValue in the
    ''' setter. That flag is what decides at run time whether Nothing is accepted, so the two have
    ''' to be changed together.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrName As String
        Get
            Return Me._InsrName
        End Get
        Set
            ' This setter, like every non-key setter in the class, reports without comparing old
            ' and new values. Writing the current value again still raises both events and flags
            ' the property as modified in the context, which includes it in the next update.
            Me.ReportPropertyChanging("InsrName")
            ' Passing true tells SetValidValue that Nothing is allowed, so clearing the name
            ' stores Nothing. With false, the same call would throw a ConstraintException on
            ' Nothing.
            Me._InsrName = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrName")
        End Set
    End Property
    ''' <summary>
    ''' An empty string and Nothing are stored as distinct values; neither is turned into the other
    ''' here.
    ''' </summary>
    Private _InsrName As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrAddressOne As String
        Get
            Return Me._InsrAddressOne
        End Get
        Set
            Me.ReportPropertyChanging("InsrAddressOne")
            Me._InsrAddressOne = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrAddressOne")
        End Set
    End Property
    Private _InsrAddressOne As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrAddressTwo As String
        Get
            Return Me._InsrAddressTwo
        End Get
        Set
            ' The name passed to both Report calls must match the property name exactly, because
            ' the tracker looks the member up by that string. A copied setter that keeps the wrong
            ' name reports the wrong column.
            Me.ReportPropertyChanging("InsrAddressTwo")
            Me._InsrAddressTwo = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrAddressTwo")
        End Set
    End Property
    Private _InsrAddressTwo As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrCity As String
        Get
            Return Me._InsrCity
        End Get
        Set
            Me.ReportPropertyChanging("InsrCity")
            Me._InsrCity = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrCity")
        End Set
    End Property
    Private _InsrCity As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrState As String
        Get
            Return Me._InsrState
        End Get
        Set
            Me.ReportPropertyChanging("InsrState")
            Me._InsrState = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrState")
        End Set
    End Property
    Private _InsrState As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrZipCode As String
        Get
            Return Me._InsrZipCode
        End Get
        Set
            Me.ReportPropertyChanging("InsrZipCode")
            Me._InsrZipCode = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrZipCode")
        End Set
    End Property
    Private _InsrZipCode As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrPhone As String
        Get
            Return Me._InsrPhone
        End Get
        Set
            Me.ReportPropertyChanging("InsrPhone")
            Me._InsrPhone = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrPhone")
        End Set
    End Property
    Private _InsrPhone As String

    ''' <summary>
    ''' Nullable(Of Integer) lets this column be empty. Callers should test HasValue before reading
    ''' Value, which throws when Nothing is stored.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property LookIdINST As Nullable(Of Integer)
        Get
            Return Me._LookIdINST
        End Get
        Set
            Me.ReportPropertyChanging("LookIdINST")
            ' For nullable value types, SetValidValue passes the value through unchanged, Nothing
            ' included. No range check is applied, so any Integer is stored as given.
            Me._LookIdINST = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LookIdINST")
        End Set
    End Property
    Private _LookIdINST As Nullable(Of Integer)

    ''' <summary>
    ''' A nullable Single gives three states: Nothing, zero and any other number. Code that treats
    ''' this as a flag must decide how Nothing is read. In Visual Basic, comparing Nothing with 1
    ''' yields Nothing rather than False, and an If on that result takes the False branch.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrIncludeInProcessInd As Nullable(Of Single)
        Get
            Return Me._InsrIncludeInProcessInd
        End Get
        Set
            Me.ReportPropertyChanging("InsrIncludeInProcessInd")
            Me._InsrIncludeInProcessInd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrIncludeInProcessInd")
        End Set
    End Property
    Private _InsrIncludeInProcessInd As Nullable(Of Single)

    ''' <summary>
    ''' This indicator uses the same nullable Single layout, so the same three-state reading applies
    ''' to it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrPrintAddressOnHCFAInd As Nullable(Of Single)
        Get
            Return Me._InsrPrintAddressOnHCFAInd
        End Get
        Set
            Me.ReportPropertyChanging("InsrPrintAddressOnHCFAInd")
            Me._InsrPrintAddressOnHCFAInd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrPrintAddressOnHCFAInd")
        End Set
    End Property
    Private _InsrPrintAddressOnHCFAInd As Nullable(Of Single)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrMedicaidId As String
        Get
            Return Me._InsrMedicaidId
        End Get
        Set
            Me.ReportPropertyChanging("InsrMedicaidId")
            Me._InsrMedicaidId = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrMedicaidId")
        End Set
    End Property
    Private _InsrMedicaidId As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrTypeOfService As String
        Get
            Return Me._InsrTypeOfService
        End Get
        Set
            Me.ReportPropertyChanging("InsrTypeOfService")
            Me._InsrTypeOfService = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrTypeOfService")
        End Set
    End Property
    Private _InsrTypeOfService As String

    ''' <summary>
    ''' The three InsrTPOS columns are separate strings with no link between them in this class.
    ''' Setting one leaves the others untouched and raises events for that one property only.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrTPOSOffice As String
        Get
            Return Me._InsrTPOSOffice
        End Get
        Set
            Me.ReportPropertyChanging("InsrTPOSOffice")
            Me._InsrTPOSOffice = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrTPOSOffice")
        End Set
    End Property
    Private _InsrTPOSOffice As String

    ''' <summary>
    ''' The setter checks nullability and nothing else. Any string, including an empty one or one
    ''' with surrounding spaces, is stored exactly as given.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrEDICode As String
        Get
            Return Me._InsrEDICode
        End Get
        Set
            Me.ReportPropertyChanging("InsrEDICode")
            Me._InsrEDICode = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrEDICode")
        End Set
    End Property
    Private _InsrEDICode As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrTPOSInpatient As String
        Get
            Return Me._InsrTPOSInpatient
        End Get
        Set
            Me.ReportPropertyChanging("InsrTPOSInpatient")
            Me._InsrTPOSInpatient = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrTPOSInpatient")
        End Set
    End Property
    Private _InsrTPOSInpatient As String

    ''' <summary>
    ''' No format check is applied, so any text is accepted here. The only rule enforced is that
    ''' Nothing is allowed.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrEmailAddress As String
        Get
            Return Me._InsrEmailAddress
        End Get
        Set
            Me.ReportPropertyChanging("InsrEmailAddress")
            Me._InsrEmailAddress = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrEmailAddress")
        End Set
    End Property
    Private _InsrEmailAddress As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrTPOSOutpatient As String
        Get
            Return Me._InsrTPOSOutpatient
        End Get
        Set
            Me.ReportPropertyChanging("InsrTPOSOutpatient")
            Me._InsrTPOSOutpatient = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrTPOSOutpatient")
        End Set
    End Property
    Private _InsrTPOSOutpatient As String

    ''' <summary>
    ''' This is another nullable Single indicator. A value of 0.5 is stored as 0.5 and is not
    ''' rounded to a whole flag value here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrElectronicBillingInd As Nullable(Of Single)
        Get
            Return Me._InsrElectronicBillingInd
        End Get
        Set
            Me.ReportPropertyChanging("InsrElectronicBillingInd")
            Me._InsrElectronicBillingInd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrElectronicBillingInd")
        End Set
    End Property
    Private _InsrElectronicBillingInd As Nullable(Of Single)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrSecondaryFilingInd As Nullable(Of Single)
        Get
            Return Me._InsrSecondaryFilingInd
        End Get
        Set
            Me.ReportPropertyChanging("InsrSecondaryFilingInd")
            Me._InsrSecondaryFilingInd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrSecondaryFilingInd")
        End Set
    End Property
    Private _InsrSecondaryFilingInd As Nullable(Of Single)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrPPOId As String
        Get
            Return Me._InsrPPOId
        End Get
        Set
            Me.ReportPropertyChanging("InsrPPOId")
            Me._InsrPPOId = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrPPOId")
        End Set
    End Property
    Private _InsrPPOId As String

    ''' <summary>
    ''' Held as a nullable Single, so fractional values such as 2.5 are kept and Nothing stays
    ''' distinct from 0. Single cannot hold every whole number above 16777216 exactly; for example,
    ''' 16777217 reads back as 16777216.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrExpClaimProcessDays As Nullable(Of Single)
        Get
            Return Me._InsrExpClaimProcessDays
        End Get
        Set
            Me.ReportPropertyChanging("InsrExpClaimProcessDays")
            Me._InsrExpClaimProcessDays = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrExpClaimProcessDays")
        End Set
    End Property
    Private _InsrExpClaimProcessDays As Nullable(Of Single)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrLocationId As String
        Get
            Return Me._InsrLocationId
        End Get
        Set
            Me.ReportPropertyChanging("InsrLocationId")
            Me._InsrLocationId = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrLocationId")
        End Set
    End Property
    Private _InsrLocationId As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrHCFABox24aFormat As String
        Get
            Return Me._InsrHCFABox24aFormat
        End Get
        Set
            Me.ReportPropertyChanging("InsrHCFABox24aFormat")
            Me._InsrHCFABox24aFormat = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrHCFABox24aFormat")
        End Set
    End Property
    Private _InsrHCFABox24aFormat As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrSourceOfPayment As String
        Get
            Return Me._InsrSourceOfPayment
        End Get
        Set
            Me.ReportPropertyChanging("InsrSourceOfPayment")
            Me._InsrSourceOfPayment = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrSourceOfPayment")
        End Set
    End Property
    Private _InsrSourceOfPayment As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrReceiverTypeCode As String
        Get
            Return Me._InsrReceiverTypeCode
        End Get
        Set
            Me.ReportPropertyChanging("InsrReceiverTypeCode")
            Me._InsrReceiverTypeCode = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrReceiverTypeCode")
        End Set
    End Property
    Private _InsrReceiverTypeCode As String

    ''' <summary>
    ''' The class never fills in the creator or modifier ids or the matching dates itself. They
    ''' change only when assigned, and each assignment is tracked like any other column.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property UserIdCreated As Nullable(Of Integer)
        Get
            Return Me._UserIdCreated
        End Get
        Set
            Me.ReportPropertyChanging("UserIdCreated")
            Me._UserIdCreated = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UserIdCreated")
        End Set
    End Property
    Private _UserIdCreated As Nullable(Of Integer)

    ''' <summary>
    ''' The value is stored with whatever Kind the Date carries. SetValidValue does no time-zone
    ''' conversion, so callers must settle on local or universal time themselves.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property DateCreated As Nullable(Of Date)
        Get
            Return Me._DateCreated
        End Get
        Set
            Me.ReportPropertyChanging("DateCreated")
            Me._DateCreated = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("DateCreated")
        End Set
    End Property
    Private _DateCreated As Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrTypeCode As String
        Get
            Return Me._InsrTypeCode
        End Get
        Set
            Me.ReportPropertyChanging("InsrTypeCode")
            Me._InsrTypeCode = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrTypeCode")
        End Set
    End Property
    Private _InsrTypeCode As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property UserIdLastModified As Nullable(Of Integer)
        Get
            Return Me._UserIdLastModified
        End Get
        Set
            Me.ReportPropertyChanging("UserIdLastModified")
            Me._UserIdLastModified = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("UserIdLastModified")
        End Set
    End Property
    Private _UserIdLastModified As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrIDType As String
        Get
            Return Me._InsrIDType
        End Get
        Set
            Me.ReportPropertyChanging("InsrIDType")
            Me._InsrIDType = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrIDType")
        End Set
    End Property
    Private _InsrIDType As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property LastModifiedDate As Nullable(Of Date)
        Get
            Return Me._LastModifiedDate
        End Get
        Set
            Me.ReportPropertyChanging("LastModifiedDate")
            Me._LastModifiedDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LastModifiedDate")
        End Set
    End Property
    Private _LastModifiedDate As Nullable(Of Date)

    ''' <summary>
    ''' The lower-case property names are used as they stand by the Report calls and the model
    ''' mapping. Renaming one means changing the property, both Report strings and the model
    ''' together.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrSecID As String
        Get
            Return Me._insrSecID
        End Get
        Set
            Me.ReportPropertyChanging("insrSecID")
            Me._insrSecID = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("insrSecID")
        End Set
    End Property
    Private _insrSecID As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property LookIdEFIL As Nullable(Of Integer)
        Get
            Return Me._LookIdEFIL
        End Get
        Set
            Me.ReportPropertyChanging("LookIdEFIL")
            Me._LookIdEFIL = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LookIdEFIL")
        End Set
    End Property
    Private _LookIdEFIL As Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrSecIDType As String
        Get
            Return Me._insrSecIDType
        End Get
        Set
            Me.ReportPropertyChanging("insrSecIDType")
            Me._insrSecIDType = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("insrSecIDType")
        End Set
    End Property
    Private _insrSecIDType As String

    ''' <summary>
    ''' A nullable Short holds -32768 to 32767. A larger Integer cannot reach this setter, because
    ''' converting it to Short throws an OverflowException in Visual Basic.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrHCFABox29POption As Nullable(Of Short)
        Get
            Return Me._InsrHCFABox29POption
        End Get
        Set
            Me.ReportPropertyChanging("InsrHCFABox29POption")
            Me._InsrHCFABox29POption = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrHCFABox29POption")
        End Set
    End Property
    Private _InsrHCFABox29POption As Nullable(Of Short)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrHCFABox29SOption As Nullable(Of Short)
        Get
            Return Me._InsrHCFABox29SOption
        End Get
        Set
            Me.ReportPropertyChanging("InsrHCFABox29SOption")
            Me._InsrHCFABox29SOption = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrHCFABox29SOption")
        End Set
    End Property
    Private _InsrHCFABox29SOption As Nullable(Of Short)

    ''' <summary>
    ''' This is a string rather than a Boolean, so its accepted values are whatever callers and the
    ''' database agree on. The setter checks only nullability.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrNoNPISupport As String
        Get
            Return Me._insrNoNPISupport
        End Get
        Set
            Me.ReportPropertyChanging("insrNoNPISupport")
            Me._insrNoNPISupport = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("insrNoNPISupport")
        End Set
    End Property
    Private _insrNoNPISupport As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrSecProvIDs As String
        Get
            Return Me._insrSecProvIDs
        End Get
        Set
            Me.ReportPropertyChanging("insrSecProvIDs")
            Me._insrSecProvIDs = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("insrSecProvIDs")
        End Set
    End Property
    Private _insrSecProvIDs As String

    ''' <summary>
    ''' This is a nullable Short, so Nothing and 0 remain distinct values, as with the other Short
    ''' columns.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrHCFAType As Nullable(Of Short)
        Get
            Return Me._insrHCFAType
        End Get
        Set
            Me.ReportPropertyChanging("insrHCFAType")
            Me._insrHCFAType = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("insrHCFAType")
        End Set
    End Property
    Private _insrHCFAType As Nullable(Of Short)

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrUseProvAddrInfo As String
        Get
            Return Me._insrUseProvAddrInfo
        End Get
        Set
            Me.ReportPropertyChanging("insrUseProvAddrInfo")
            Me._insrUseProvAddrInfo = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("insrUseProvAddrInfo")
        End Set
    End Property
    Private _insrUseProvAddrInfo As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property insrSet2010AAtoInd As String
        Get
            Return Me._insrSet2010AAtoInd
        End Get
        Set
            Me.ReportPropertyChanging("insrSet2010AAtoInd")
            Me._insrSet2010AAtoInd = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("insrSet2010AAtoInd")
        End Set
    End Property
    Private _insrSet2010AAtoInd As String

    ''' <summary>
    ''' Each of the five InsrExclud columns is an independent nullable string. None is derived from
    ''' another, so each must be set on its own.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrExclud2310BREF As String
        Get
            Return Me._InsrExclud2310BREF
        End Get
        Set
            Me.ReportPropertyChanging("InsrExclud2310BREF")
            Me._InsrExclud2310BREF = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrExclud2310BREF")
        End Set
    End Property
    Private _InsrExclud2310BREF As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrExclud2310BPRV As String
        Get
            Return Me._InsrExclud2310BPRV
        End Get
        Set
            Me.ReportPropertyChanging("InsrExclud2310BPRV")
            Me._InsrExclud2310BPRV = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrExclud2310BPRV")
        End Set
    End Property
    Private _InsrExclud2310BPRV As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrExclud2010AAREF As String
        Get
            Return Me._InsrExclud2010AAREF
        End Get
        Set
            Me.ReportPropertyChanging("InsrExclud2010AAREF")
            Me._InsrExclud2010AAREF = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrExclud2010AAREF")
        End Set
    End Property
    Private _InsrExclud2010AAREF As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrExclud2010ABREF As String
        Get
            Return Me._InsrExclud2010ABREF
        End Get
        Set
            Me.ReportPropertyChanging("InsrExclud2010ABREF")
            Me._InsrExclud2010ABREF = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrExclud2010ABREF")
        End Set
    End Property
    Private _InsrExclud2010ABREF As String

    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrExclud2330EREF As String
        Get
            Return Me._InsrExclud2330EREF
        End Get
        Set
            Me.ReportPropertyChanging("InsrExclud2330EREF")
            Me._InsrExclud2330EREF = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("InsrExclud2330EREF")
        End Set
    End Property
    Private _InsrExclud2330EREF As String

    ''' <summary>
    ''' This indicator is a Short, while several earlier indicators are Single. Under Option Strict,
    ''' copying a Single indicator into this one needs an explicit narrowing conversion, which
    ''' throws if the value lies outside the Short range.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property InsrUseCompTaxonomyInd As Nullable(Of Short)
        Get
            Return Me._InsrUseCompTaxonomyInd
        End Get
        Set
            Me.ReportPropertyChanging("InsrUseCompTaxonomyInd")
            Me._InsrUseCompTaxonomyInd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("InsrUseCompTaxonomyInd")
        End Set
    End Property
    Private _InsrUseCompTaxonomyInd As Nullable(Of Short)
    
    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore leave this collection out of XmlSerializer and SOAP output, while
    ''' DataMember keeps it in data contract output. A company sent as XML therefore carries none of
    ''' its policies, whereas one sent through the data contract serializer does. That serializer
    ''' relies on IsReference on the class to handle back references.
    ''' </summary>
    <XmlIgnore(),  _
     SoapIgnore(),  _
     EdmRelationshipNavigationProperty("OTModel", "ClientInsurancePolicyInsuranceCompany", "ClientInsurancePolicy"), _
     DataMemberAttribute()>  _
    Public Property ClientInsurancePolicies As EntityCollection(Of InsurancePolicy)
        Get
            ' The relationship name and target role are matched by string against the model, so a
            ' mismatch shows up only at run time. GetRelatedCollection returns the same collection
            ' for this entity on every call and creates it empty on first use.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsurancePolicy)("OTModel.ClientInsurancePolicyInsuranceCompany", "ClientInsurancePolicy")
        End Get
        Set
            ' Not applies after Is here, so the test reads Not (value Is Nothing). Assigning
            ' Nothing is ignored, and the existing collection stays in place.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedCollection wires the supplied collection in as this end of the
                ' relationship, which a deserializer relies on when it rebuilds the object and
                ' sets this property. The framework throws if the collection already belongs to
                ' another entity or if this end is already initialized. This setter therefore
                ' cannot replace the related set.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsurancePolicy)("OTModel.ClientInsurancePolicyInsuranceCompany", "ClientInsurancePolicy", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This follows the same pattern as the policy collection. Here the property, the role string
    ''' and the element type all read ProvSpecInsrSettings, but the role string is matched against
    ''' the model while the type argument is a class, so renaming one does not rename the others.
    ''' </summary>
    <XmlIgnore(), _
     SoapIgnore(), _
     EdmRelationshipNavigationProperty("OTModel", "ProvSpecInsrSettingsInsuranceCompany", "ProvSpecInsrSettings"), _
     DataMemberAttribute()>  _
    Public Property ProvSpecInsrSettings As EntityCollection(Of ProvSpecInsrSettings)
        Get
            ' The relationship name passed here must match the one in the attribute above. If they
            ' drift apart, the getter and the model describe different associations.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProvSpecInsrSettings)("OTModel.ProvSpecInsrSettingsInsuranceCompany", "ProvSpecInsrSettings")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' This call is reached only for a non-null value, and it carries the same
                ' ownership rules as the policy setter.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProvSpecInsrSettings)("OTModel.ProvSpecInsrSettingsInsuranceCompany", "ProvSpecInsrSettings", value)
            End If
        End Set
    End Property

    <XmlIgnore(), _
     SoapIgnore(), _
     EdmRelationshipNavigationProperty("OTModel", "InsuranceCompanyInsrHCFAOverride", "InsrHCFAOverride"), _
     DataMemberAttribute()> _
    Public Property HCFAOverrides As EntityCollection(Of InsrHCFAOverride)
        Get
            ' DirectCast is used here where the other getters use CType. Both succeed because
            ' EntityObject implements IEntityWithRelationships, so the result is the same.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of InsrHCFAOverride)("OTModel.InsuranceCompanyInsrHCFAOverride", "InsrHCFAOverride")
        End Get
        Set(value As EntityCollection(Of InsrHCFAOverride))
            ' IsNot Nothing is the same test as the Not ... Is Nothing form in the two setters
            ' above, so Nothing is ignored here as well.
            If (value IsNot Nothing) Then
                ' The relationship and role strings here must match those in the getter and the
                ' attribute, or the deserialized overrides attach to a different association than
                ' the one the getter reads.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of InsrHCFAOverride)("OTModel.InsuranceCompanyInsrHCFAOverride", "InsrHCFAOverride", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
