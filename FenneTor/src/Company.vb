' Maps one row of the OTModel "Company" entity type onto an Entity Framework EntityObject, so an
' ObjectContext can materialize, track and save it, and the DataContract and Serializable
' attributes let it be serialized. Each mapped value lives in a private backing field behind a
' public property. Each setter runs the same five steps in order: a partial Changing hook,
' ReportPropertyChanging, StructuralObject.SetValidValue into the field, ReportPropertyChanged,
' then a partial Changed hook. CompanyID is the entity key and the only non-nullable column; every
' other property accepts Nothing. The shared CreateCompany factory builds a fresh instance holding
' only the key and leaves everything else at Nothing until callers assign it.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "Class"

'''<summary>
''' There are no comments for Company in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="OTModel", Name:="Company")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class Company
    Inherits EntityObject

    #Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for CompanyID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property CompanyID() As Integer
        Get
            ' Returns the backing field as stored, with no conversion or loading on read, so a
            ' newly constructed Company reports 0 here until a key is assigned.
            Return Me._CompanyID
        End Get
        Set(ByVal value As Integer)
            ' The equality guard skips the whole notification sequence when the key is unchanged.
            ' Assigning 7 to an entity whose key is already 7 raises no PropertyChanging or
            ' PropertyChanged events and never reaches the change tracker. No other setter in this
            ' class has such a guard.
            If Me._CompanyID <> value Then
                ' The Changing hook runs first, while _CompanyID still holds the old key and value
                ' holds the proposed one. An implementation in another part of this partial class
                ' can throw here to veto the change before the tracker hears of it. With no
                ' implementation, the call does nothing.
                Me.OnCompanyIDChanging(value)
                ' Announces the key change to the change tracker; the string must match the mapped
                ' property name exactly. Entity Framework refuses to alter the key of an entity it
                ' already tracks as Unchanged or Modified, so assign keys before attaching the
                ' entity or while it is still Added.
                Me.ReportPropertyChanging("CompanyID")
                ' For a plain Integer, SetValidValue hands the value back unchanged. The call
                ' keeps this setter in the same shape as every other setter here, all of which
                ' route through the helper.
                Me._CompanyID = StructuralObject.SetValidValue(value)
                ' Raised only after the field holds the new key, so listeners that read CompanyID
                ' during this notification see the new value rather than the old one.
                Me.ReportPropertyChanged("CompanyID")
                ' Final step of the sequence: an implementation here sees the committed key, with
                ' both tracker notifications already raised.
                Me.OnCompanyIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the entity key. As a plain Integer rather than a Nullable it defaults to
    ''' 0, never Nothing. Writing it directly instead of through CompanyID would skip every
    ''' notification, so the tracker would not know the key changed.
    ''' </summary>
    Private _CompanyID As Integer
    Partial Private Sub OnCompanyIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnCompanyIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompName() As String
        Get
            ' Returns whatever was last stored, including Nothing, because the column is declared
            ' nullable and no default is substituted on read.
            Return Me._CompName
        End Get
        Set(ByVal value As String)
            ' There is no equality check here, unlike CompanyID. Assigning "ABC" when CompName
            ' already equals "ABC" still runs both hooks and both tracker notifications, and the
            ' tracker can then treat CompName as modified.
            Me.OnCompNameChanging(value)
            Me.ReportPropertyChanging("CompName")
            ' Passing True as isNullable lets Nothing through SetValidValue without an exception.
            ' An empty string is stored as given, so Nothing and "" stay distinct values for this
            ' column.
            Me._CompName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompName")
            Me.OnCompNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing on a new instance, because CreateCompany assigns only CompanyID and leaves
    ''' this and every other non-key field untouched.
    ''' </summary>
    Private _CompName As String
    Partial Private Sub OnCompNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompAddressOne in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompAddressOne() As String
        Get
            ' Reading CompAddressOne never changes tracking state; only the setter talks to the
            ' tracker, so data binding or serialization can call getters freely.
            Return Me._CompAddressOne
        End Get
        Set(ByVal value As String)
            ' The hook receives the incoming value before anything is reported. If an
            ' implementation throws here, _CompAddressOne and the tracker stay untouched, because
            ' ReportPropertyChanging has not yet run.
            Me.OnCompAddressOneChanging(value)
            Me.ReportPropertyChanging("CompAddressOne")
            ' The value is stored strictly between the two reports. Listeners handling
            ' PropertyChanging still read the old address, and those handling PropertyChanged read
            ' the new one.
            Me._CompAddressOne = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompAddressOne")
            Me.OnCompAddressOneChanged()
        End Set
    End Property
    ''' <summary>
    ''' The class is also marked Serializable, so formatters that walk fields, such as
    ''' BinaryFormatter, persist this private field by its name. Renaming it changes that form even
    ''' though the DataMember on the property governs the data contract.
    ''' </summary>
    Private _CompAddressOne As String
    Partial Private Sub OnCompAddressOneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompAddressOneChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompAddressTwo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompAddressTwo() As String
        Get
            ' Plain pass-through getter; the value is neither trimmed nor padded, so it reads back
            ' exactly as it was assigned.
            Return Me._CompAddressTwo
        End Get
        Set(ByVal value As String)
            ' Like every non-key setter in this class, this one has no guard against an unchanged
            ' value. Assigning the current value again still produces a full round of hook calls
            ' and notifications.
            Me.OnCompAddressTwoChanging(value)
            Me.ReportPropertyChanging("CompAddressTwo")
            ' The literal "CompAddressTwo" on the surrounding lines must stay in step with the
            ' property name and its mapping. The framework finds the member by this string, so
            ' renaming the property without the string breaks tracking for this column.
            Me._CompAddressTwo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompAddressTwo")
            Me.OnCompAddressTwoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds Nothing until assigned; the framework fills it through the property setter when it
    ''' materializes a Company from a query.
    ''' </summary>
    Private _CompAddressTwo As String
    Partial Private Sub OnCompAddressTwoChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompAddressTwoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompCity in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompCity() As String
        Get
            ' Before any assignment this returns Nothing, so callers that call string methods such
            ' as Trim on the result need to test for Nothing first.
            Return Me._CompCity
        End Get
        Set(ByVal value As String)
            ' An implementation of OnCompCityChanging can inspect both the current city (still in
            ' the field) and the proposed one (the argument), which makes it the place to compare
            ' old against new.
            Me.OnCompCityChanging(value)
            Me.ReportPropertyChanging("CompCity")
            ' SetValidValue checks only the Nothing rule, which isNullable True relaxes; it
            ' applies no length or content check to the city text.
            Me._CompCity = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompCity")
            Me.OnCompCityChanged()
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly from inside the class would store the value without
    ''' ReportPropertyChanging or ReportPropertyChanged. The tracker would keep seeing the old
    ''' value, and the change would not be saved.
    ''' </summary>
    Private _CompCity As String
    Partial Private Sub OnCompCityChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompCityChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompState in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompState() As String
        Get
            ' Returns the stored text unchanged; no case folding or validation happens on read or
            ' write.
            Return Me._CompState
        End Get
        Set(ByVal value As String)
            ' Every setter reports the change before storing the value. That order lets the
            ' tracker capture the original value for later comparison; storing first would hand it
            ' the new value in place of the old one.
            Me.OnCompStateChanging(value)
            Me.ReportPropertyChanging("CompState")
            ' Nothing is an accepted value because isNullable is True; only the key setter works
            ' on a non-nullable type.
            Me._CompState = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompState")
            ' Runs after the stored value and both notifications are in place, so an
            ' implementation can react to the final state, for example by updating dependent
            ' fields through their own setters.
            Me.OnCompStateChanged()
        End Set
    End Property
    Private _CompState As String
    Partial Private Sub OnCompStateChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompStateChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompZIpCode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompZIpCode() As String
        Get
            ' The getter keeps the property's unusual capitalization; code reflecting over members
            ' by name must spell it "CompZIpCode".
            Return Me._CompZIpCode
        End Get
        Set(ByVal value As String)
            ' Hook names follow the property name exactly, including the capital I, so an
            ' implementation elsewhere must be named OnCompZIpCodeChanging to bind to this call.
            Me.OnCompZIpCodeChanging(value)
            Me.ReportPropertyChanging("CompZIpCode")
            ' The literal "CompZIpCode" must keep its capital I. Conceptual model member names are
            ' case-sensitive, and the tracker call must match the mapped name character for
            ' character.
            Me._CompZIpCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompZIpCode")
            Me.OnCompZIpCodeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the zip code text, which is stored as a String, so leading zeros survive;
    ''' "01234" stays "01234" rather than becoming 1234.
    ''' </summary>
    Private _CompZIpCode As String
    Partial Private Sub OnCompZIpCodeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompZIpCodeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompPhone in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompPhone() As String
        Get
            ' Returns Nothing for a company whose phone was never set; no placeholder text is
            ' supplied.
            Return Me._CompPhone
        End Get
        Set(ByVal value As String)
            ' This setter checks neither format nor length. The Changing hook is the point where
            ' such a check could reject a value before the tracker is involved.
            Me.OnCompPhoneChanging(value)
            Me.ReportPropertyChanging("CompPhone")
            ' SetValidValue enforces only the nullability rule, so any string content, including
            ' punctuation or letters, is stored as given.
            Me._CompPhone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompPhone")
            Me.OnCompPhoneChanged()
        End Set
    End Property
    ''' <summary>
    ''' Field behind CompPhone; like the other string fields, it is serialized by name when the
    ''' Serializable path is used.
    ''' </summary>
    Private _CompPhone As String
    Partial Private Sub OnCompPhoneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompPhoneChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLastLine in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLastLine() As String
        Get
            ' Plain read of CompBillLastLine; no composition with the other billing text fields
            ' happens here.
            Return Me._CompBillLastLine
        End Get
        Set(ByVal value As String)
            ' The setter follows the shared sequence. Reentrancy is possible only if a hook or a
            ' PropertyChanged listener assigns CompBillLastLine again, which would nest a second
            ' full sequence inside the first.
            Me.OnCompBillLastLineChanging(value)
            Me.ReportPropertyChanging("CompBillLastLine")
            ' Stores Nothing or any string; isNullable True keeps SetValidValue from raising
            ' ConstraintException on Nothing.
            Me._CompBillLastLine = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLastLine")
            Me.OnCompBillLastLineChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillLastLine; it is separate from the six CompBillLate fields that
    ''' follow.
    ''' </summary>
    Private _CompBillLastLine As String
    Partial Private Sub OnCompBillLastLineChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLastLineChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLateOne in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLateOne() As String
        Get
            ' CompBillLateOne through CompBillLateSix are six independent columns, each with its
            ' own field and notifications; reading one never touches the others.
            Return Me._CompBillLateOne
        End Get
        Set(ByVal value As String)
            ' Filling all six CompBillLate properties in sequence raises six separate Changing and
            ' Changed notification pairs. No combined notification for the group exists.
            Me.OnCompBillLateOneChanging(value)
            Me.ReportPropertyChanging("CompBillLateOne")
            ' A value of Nothing here is stored as Nothing. It is not replaced by an empty string,
            ' so readers must handle both.
            Me._CompBillLateOne = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLateOne")
            Me.OnCompBillLateOneChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds the first of the six CompBillLate values; its number in the name is its only link to
    ''' the others.
    ''' </summary>
    Private _CompBillLateOne As String
    Partial Private Sub OnCompBillLateOneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLateOneChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLateTwo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLateTwo() As String
        Get
            ' Returns the stored value of the second CompBillLate column as is.
            Return Me._CompBillLateTwo
        End Get
        Set(ByVal value As String)
            ' The proposed text reaches OnCompBillLateTwoChanging by value. The hook can inspect
            ' it but cannot change what gets stored, because the setter stores its own value
            ' parameter afterwards.
            Me.OnCompBillLateTwoChanging(value)
            Me.ReportPropertyChanging("CompBillLateTwo")
            ' Routed through SetValidValue like its siblings; with isNullable True the only check
            ' it applies to a String cannot fail.
            Me._CompBillLateTwo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLateTwo")
            Me.OnCompBillLateTwoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillLateTwo; Nothing on a new instance.
    ''' </summary>
    Private _CompBillLateTwo As String
    Partial Private Sub OnCompBillLateTwoChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLateTwoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLateThree in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLateThree() As String
        Get
            ' Plain getter for the third CompBillLate column; no fallback to a neighboring column
            ' when this one is Nothing.
            Return Me._CompBillLateThree
        End Get
        Set(ByVal value As String)
            ' Runs before the tracker is notified. Work that must happen only when a change
            ' actually goes through belongs in OnCompBillLateThreeChanged instead.
            Me.OnCompBillLateThreeChanging(value)
            Me.ReportPropertyChanging("CompBillLateThree")
            ' Stored between the two tracker reports, so PropertyChanging listeners still see the
            ' previous text of CompBillLateThree.
            Me._CompBillLateThree = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLateThree")
            Me.OnCompBillLateThreeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillLateThree; the property's DataMember attribute, not this field, is
    ''' what the data contract serializer reads.
    ''' </summary>
    Private _CompBillLateThree As String
    Partial Private Sub OnCompBillLateThreeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLateThreeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLateFour in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLateFour() As String
        Get
            ' Returns the fourth CompBillLate value unchanged.
            Return Me._CompBillLateFour
        End Get
        Set(ByVal value As String)
            ' The hook fires even when the new value equals the old one, because this setter, like
            ' all non-key setters, has no equality guard.
            Me.OnCompBillLateFourChanging(value)
            Me.ReportPropertyChanging("CompBillLateFour")
            ' The literal "CompBillLateFour" on the neighboring lines must match this property; a
            ' copy-paste slip to a sibling's name would report the wrong member to the tracker.
            Me._CompBillLateFour = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLateFour")
            Me.OnCompBillLateFourChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the fourth CompBillLate column.
    ''' </summary>
    Private _CompBillLateFour As String
    Partial Private Sub OnCompBillLateFourChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLateFourChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLateFive in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLateFive() As String
        Get
            ' Plain read of CompBillLateFive; reading causes no notifications.
            Return Me._CompBillLateFive
        End Get
        Set(ByVal value As String)
            ' The Changing hook for CompBillLateFive is independent of the other five hooks;
            ' implementing it affects only this property.
            Me.OnCompBillLateFiveChanging(value)
            Me.ReportPropertyChanging("CompBillLateFive")
            ' Nothing and empty strings are both accepted and kept distinct in the stored value.
            Me._CompBillLateFive = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLateFive")
            Me.OnCompBillLateFiveChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillLateFive; it starts as Nothing.
    ''' </summary>
    Private _CompBillLateFive As String
    Partial Private Sub OnCompBillLateFiveChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLateFiveChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillLateSix in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillLateSix() As String
        Get
            ' Returns the last of the six CompBillLate values.
            Return Me._CompBillLateSix
        End Get
        Set(ByVal value As String)
            ' Completes the group of six setters; nothing in this class enforces any ordering or
            ' relationship among them.
            Me.OnCompBillLateSixChanging(value)
            Me.ReportPropertyChanging("CompBillLateSix")
            ' Stored through SetValidValue with isNullable True, the same rule as every String
            ' property in this class.
            Me._CompBillLateSix = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompBillLateSix")
            Me.OnCompBillLateSixChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillLateSix.
    ''' </summary>
    Private _CompBillLateSix As String
    Partial Private Sub OnCompBillLateSixChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompBillLateSixChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillToOnRightInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillToOnRightInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns Nullable(Of Single). A company that never had this set yields Nothing, and
            ' reading .Value then throws InvalidOperationException; GetValueOrDefault() returns 0
            ' instead.
            Return Me._CompBillToOnRightInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Because the type is Nullable(Of Single), an implementation of the Changing hook
            ' receives a value that may be Nothing and must test HasValue before using it.
            Me.OnCompBillToOnRightIndChanging(value)
            Me.ReportPropertyChanging("CompBillToOnRightInd")
            ' For a Nullable value type, SetValidValue passes the value through, so Nothing is
            ' stored as Nothing and stays distinct from 0.
            Me._CompBillToOnRightInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillToOnRightInd")
            Me.OnCompBillToOnRightIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field of type Nullable(Of Single); Nothing until assigned.
    ''' </summary>
    Private _CompBillToOnRightInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillToOnRightIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillToOnRightIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintFilingHistoryInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintFilingHistoryInd() As Nullable(Of Global.System.Single)
        Get
            ' Yields a Nullable(Of Single). Comparing it with a Double literal widens it first: a
            ' stored CSng(0.1) becomes 0.100000001490116, so testing it against 0.1 gives False.
            Return Me._CompBillPrintFilingHistoryInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' The hook sees the proposed Single value before it is stored; any rounding to Single
            ' precision has already happened in the caller's conversion.
            Me.OnCompBillPrintFilingHistoryIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintFilingHistoryInd")
            ' SetValidValue applies no range check to the Single, so negative or fractional values
            ' are stored just as readily as 0 or 1.
            Me._CompBillPrintFilingHistoryInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintFilingHistoryInd")
            Me.OnCompBillPrintFilingHistoryIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Nullable(Of Single) field behind CompBillPrintFilingHistoryInd.
    ''' </summary>
    Private _CompBillPrintFilingHistoryInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintFilingHistoryIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintFilingHistoryIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompDBVersion in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompDBVersion() As String
        Get
            ' Returns the CompDBVersion text as stored, with no parsing into numeric parts.
            Return Me._CompDBVersion
        End Get
        Set(ByVal value As String)
            ' CompDBVersion is an ordinary nullable string column; the same five-step sequence
            ' applies, and no version comparison happens in this class.
            Me.OnCompDBVersionChanging(value)
            Me.ReportPropertyChanging("CompDBVersion")
            ' Any string, including Nothing, is accepted because isNullable is True.
            Me._CompDBVersion = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompDBVersion")
            Me.OnCompDBVersionChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompDBVersion.
    ''' </summary>
    Private _CompDBVersion As String
    Partial Private Sub OnCompDBVersionChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompDBVersionChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintDeductibleInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintDeductibleInd() As Nullable(Of Global.System.Single)
        Get
            ' In Visual Basic, comparing this Nullable value with Nothing through = produces
            ' Nothing rather than True, so If CompBillPrintDeductibleInd = Nothing never takes the
            ' Then branch; test HasValue instead.
            Return Me._CompBillPrintDeductibleInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' The setter fires its hook and notifications even when the new Nullable(Of Single)
            ' equals the current one, for example Nothing assigned over Nothing.
            Me.OnCompBillPrintDeductibleIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintDeductibleInd")
            ' Pass-through for the Nullable(Of Single); no clamping to any range.
            Me._CompBillPrintDeductibleInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintDeductibleInd")
            Me.OnCompBillPrintDeductibleIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintDeductibleInd.
    ''' </summary>
    Private _CompBillPrintDeductibleInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintDeductibleIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintDeductibleIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompTaxId in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompTaxId() As String
        Get
            ' CompTaxId is held as text, so separators or leading zeros are kept exactly as
            ' entered.
            Return Me._CompTaxId
        End Get
        Set(ByVal value As String)
            ' No check digit or format rule is applied here. The Changing hook is where a check
            ' could throw before the tracker sees the new value.
            Me.OnCompTaxIdChanging(value)
            Me.ReportPropertyChanging("CompTaxId")
            ' Nothing passes SetValidValue because isNullable is True.
            Me._CompTaxId = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompTaxId")
            Me.OnCompTaxIdChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompTaxId; it goes into serialized output by property name through its
    ''' DataMember.
    ''' </summary>
    Private _CompTaxId As String
    Partial Private Sub OnCompTaxIdChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompTaxIdChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompElectronicBillingInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompElectronicBillingInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns Nullable(Of Single). Callers that treat it as a flag must decide themselves
            ' how Nothing, 0 and other values map, because this class applies no such rule.
            Return Me._CompElectronicBillingInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' The Changing hook receives the incoming Nullable(Of Single), which may be Nothing.
            Me.OnCompElectronicBillingIndChanging(value)
            Me.ReportPropertyChanging("CompElectronicBillingInd")
            ' Stored without conversion; a value such as 1.5F is kept as 1.5F.
            Me._CompElectronicBillingInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompElectronicBillingInd")
            Me.OnCompElectronicBillingIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompElectronicBillingInd.
    ''' </summary>
    Private _CompElectronicBillingInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompElectronicBillingIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompElectronicBillingIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEDIFileName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEDIFileName() As String
        Get
            ' Returns the stored file name text; it is not checked for existence or path syntax.
            Return Me._CompEDIFileName
        End Get
        Set(ByVal value As String)
            ' Assigning a file name here only records the text in the entity; no file is opened or
            ' created by this setter.
            Me.OnCompEDIFileNameChanging(value)
            Me.ReportPropertyChanging("CompEDIFileName")
            ' Nothing is accepted as a file name because the column is nullable.
            Me._CompEDIFileName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEDIFileName")
            Me.OnCompEDIFileNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEDIFileName.
    ''' </summary>
    Private _CompEDIFileName As String
    Partial Private Sub OnCompEDIFileNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEDIFileNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFFileName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFFileName() As String
        Get
            ' Plain read of CompNSFFileName.
            Return Me._CompNSFFileName
        End Get
        Set(ByVal value As String)
            ' Follows the shared sequence; an implementation of OnCompNSFFileNameChanging could
            ' reject a value by throwing before the tracker is notified.
            Me.OnCompNSFFileNameChanging(value)
            Me.ReportPropertyChanging("CompNSFFileName")
            ' Any string is stored as given, with no path normalization.
            Me._CompNSFFileName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompNSFFileName")
            Me.OnCompNSFFileNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFFileName.
    ''' </summary>
    Private _CompNSFFileName As String
    Partial Private Sub OnCompNSFFileNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNSFFileNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFSubId in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFSubId() As String
        Get
            ' Returns the CompNSFSubId text unchanged.
            Return Me._CompNSFSubId
        End Get
        Set(ByVal value As String)
            ' CompNSFSubId is stored as a string, so identifiers with leading zeros or letters
            ' keep their exact form.
            Me.OnCompNSFSubIdChanging(value)
            Me.ReportPropertyChanging("CompNSFSubId")
            ' Nothing is allowed because isNullable is True.
            Me._CompNSFSubId = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompNSFSubId")
            Me.OnCompNSFSubIdChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFSubId.
    ''' </summary>
    Private _CompNSFSubId As String
    Partial Private Sub OnCompNSFSubIdChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNSFSubIdChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompSSNorEINInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompSSNorEINInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns Nullable(Of Single); Nothing means no value has been recorded, and it is
            ' distinct from 0.
            Return Me._CompSSNorEINInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' The hook receives the proposed value, which may be Nothing, before the tracker is
            ' told anything.
            Me.OnCompSSNorEINIndChanging(value)
            Me.ReportPropertyChanging("CompSSNorEINInd")
            ' Pass-through store; no check that the Single is one of a fixed set of values.
            Me._CompSSNorEINInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompSSNorEINInd")
            Me.OnCompSSNorEINIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompSSNorEINInd.
    ''' </summary>
    Private _CompSSNorEINInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompSSNorEINIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompSSNorEINIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFSubmissionType in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFSubmissionType() As String
        Get
            ' Returns the CompNSFSubmissionType text as stored.
            Return Me._CompNSFSubmissionType
        End Get
        Set(ByVal value As String)
            ' CompNSFSubmissionType is free text here; any restriction on allowed values would
            ' have to come from a hook implementation.
            Me.OnCompNSFSubmissionTypeChanging(value)
            Me.ReportPropertyChanging("CompNSFSubmissionType")
            ' Stored via SetValidValue; Nothing is accepted.
            Me._CompNSFSubmissionType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompNSFSubmissionType")
            Me.OnCompNSFSubmissionTypeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFSubmissionType.
    ''' </summary>
    Private _CompNSFSubmissionType As String
    Partial Private Sub OnCompNSFSubmissionTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNSFSubmissionTypeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompOverduePaymentMessage in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompOverduePaymentMessage() As Nullable(Of Global.System.Single)
        Get
            ' Although the name suggests text, this property is typed Nullable(Of Single); it
            ' holds a number or Nothing, never a string.
            Return Me._CompOverduePaymentMessage
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Assigning a String here compiles only under Option Strict Off, and then a
            ' non-numeric string throws InvalidCastException during the conversion, before this
            ' setter runs.
            Me.OnCompOverduePaymentMessageChanging(value)
            Me.ReportPropertyChanging("CompOverduePaymentMessage")
            ' The Single value is stored as given, with no range check.
            Me._CompOverduePaymentMessage = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompOverduePaymentMessage")
            Me.OnCompOverduePaymentMessageChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field, typed Nullable(Of Single).
    ''' </summary>
    Private _CompOverduePaymentMessage As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompOverduePaymentMessageChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompOverduePaymentMessageChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintClntAgingDetailInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintClntAgingDetailInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) stored for CompBillPrintClntAgingDetailInd.
            Return Me._CompBillPrintClntAgingDetailInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Hook invoked with the proposed value; CompBillPrintClntAgingDetailInd and
            ' CompBillPrintClntAgingSummaryInd are separate properties, and neither setter touches
            ' the other.
            Me.OnCompBillPrintClntAgingDetailIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintClntAgingDetailInd")
            ' Pass-through store of the Nullable(Of Single).
            Me._CompBillPrintClntAgingDetailInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintClntAgingDetailInd")
            Me.OnCompBillPrintClntAgingDetailIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintClntAgingDetailInd.
    ''' </summary>
    Private _CompBillPrintClntAgingDetailInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintClntAgingDetailIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintClntAgingDetailIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFSubmissionNo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFSubmissionNo() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32). Incrementing it as CompNSFSubmissionNo + 1 yields
            ' Nothing when the stored value is Nothing, because arithmetic on a Nothing operand
            ' produces Nothing.
            Return Me._CompNSFSubmissionNo
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' The Changing hook sees the proposed number. Code that increments this value reads,
            ' adds and assigns in separate steps, so two updaters working on the same instance can
            ' interleave.
            Me.OnCompNSFSubmissionNoChanging(value)
            Me.ReportPropertyChanging("CompNSFSubmissionNo")
            ' Stored without a range check; Int32 bounds apply, and computing 2147483647 + 1 in
            ' the caller throws OverflowException before the setter runs.
            Me._CompNSFSubmissionNo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompNSFSubmissionNo")
            Me.OnCompNSFSubmissionNoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field, Nullable(Of Int32).
    ''' </summary>
    Private _CompNSFSubmissionNo As Nullable(Of Global.System.Int32)
    Partial Private Sub OnCompNSFSubmissionNoChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnCompNSFSubmissionNoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintClntAgingSummaryInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintClntAgingSummaryInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the stored Nullable(Of Single) for CompBillPrintClntAgingSummaryInd.
            Return Me._CompBillPrintClntAgingSummaryInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Runs the Changing hook with the proposed value; no cross-check against the detail
            ' indicator occurs here.
            Me.OnCompBillPrintClntAgingSummaryIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintClntAgingSummaryInd")
            ' Pass-through store.
            Me._CompBillPrintClntAgingSummaryInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintClntAgingSummaryInd")
            Me.OnCompBillPrintClntAgingSummaryIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintClntAgingSummaryInd.
    ''' </summary>
    Private _CompBillPrintClntAgingSummaryInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintClntAgingSummaryIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintClntAgingSummaryIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFBatchNo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFBatchNo() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32); use GetValueOrDefault() to read 0 in place of Nothing.
            Return Me._CompNSFBatchNo
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' CompNSFBatchNo follows the shared sequence; setting it does not change
            ' CompNSFSubmissionNo or CompNSFLineNo.
            Me.OnCompNSFBatchNoChanging(value)
            Me.ReportPropertyChanging("CompNSFBatchNo")
            ' The integer is stored as given; negative numbers are not rejected.
            Me._CompNSFBatchNo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompNSFBatchNo")
            Me.OnCompNSFBatchNoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFBatchNo.
    ''' </summary>
    Private _CompNSFBatchNo As Nullable(Of Global.System.Int32)
    Partial Private Sub OnCompNSFBatchNoChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnCompNSFBatchNoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintClntActivityDetailInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintClntActivityDetailInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) stored for CompBillPrintClntActivityDetailInd.
            Return Me._CompBillPrintClntActivityDetailInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Hook receives the proposed indicator value, possibly Nothing.
            Me.OnCompBillPrintClntActivityDetailIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintClntActivityDetailInd")
            ' Pass-through store; the value is not coerced to 0 or 1.
            Me._CompBillPrintClntActivityDetailInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintClntActivityDetailInd")
            Me.OnCompBillPrintClntActivityDetailIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintClntActivityDetailInd.
    ''' </summary>
    Private _CompBillPrintClntActivityDetailInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintClntActivityDetailIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintClntActivityDetailIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFLineNo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFLineNo() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32) for CompNSFLineNo.
            Return Me._CompNSFLineNo
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' Independent of the batch and submission numbers; each has its own hooks and
            ' notifications.
            Me.OnCompNSFLineNoChanging(value)
            Me.ReportPropertyChanging("CompNSFLineNo")
            ' Stored as given within Int32 range.
            Me._CompNSFLineNo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompNSFLineNo")
            Me.OnCompNSFLineNoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFLineNo.
    ''' </summary>
    Private _CompNSFLineNo As Nullable(Of Global.System.Int32)
    Partial Private Sub OnCompNSFLineNoChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnCompNSFLineNoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintClntActivitySummaryInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintClntActivitySummaryInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillPrintClntActivitySummaryInd.
            Return Me._CompBillPrintClntActivitySummaryInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' The hook sees the incoming value before ReportPropertyChanging runs.
            Me.OnCompBillPrintClntActivitySummaryIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintClntActivitySummaryInd")
            ' Pass-through store of the Nullable(Of Single).
            Me._CompBillPrintClntActivitySummaryInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintClntActivitySummaryInd")
            Me.OnCompBillPrintClntActivitySummaryIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintClntActivitySummaryInd.
    ''' </summary>
    Private _CompBillPrintClntActivitySummaryInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintClntActivitySummaryIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintClntActivitySummaryIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFReceiverId in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFReceiverId() As String
        Get
            ' Returns the CompNSFReceiverId text as stored.
            Return Me._CompNSFReceiverId
        End Get
        Set(ByVal value As String)
            ' Free text with no format rule in this class.
            Me.OnCompNSFReceiverIdChanging(value)
            Me.ReportPropertyChanging("CompNSFReceiverId")
            ' Nothing is accepted because isNullable is True.
            Me._CompNSFReceiverId = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompNSFReceiverId")
            Me.OnCompNSFReceiverIdChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFReceiverId.
    ''' </summary>
    Private _CompNSFReceiverId As String
    Partial Private Sub OnCompNSFReceiverIdChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNSFReceiverIdChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintProvEarningsDetailInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintProvEarningsDetailInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillPrintProvEarningsDetailInd.
            Return Me._CompBillPrintProvEarningsDetailInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Hook for CompBillPrintProvEarningsDetailInd; its Detail and Summary counterparts do
            ' not interact in this class.
            Me.OnCompBillPrintProvEarningsDetailIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintProvEarningsDetailInd")
            ' Pass-through store.
            Me._CompBillPrintProvEarningsDetailInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintProvEarningsDetailInd")
            Me.OnCompBillPrintProvEarningsDetailIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintProvEarningsDetailInd.
    ''' </summary>
    Private _CompBillPrintProvEarningsDetailInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintProvEarningsDetailIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintProvEarningsDetailIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFReceiverTypeCode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFReceiverTypeCode() As String
        Get
            ' Returns the CompNSFReceiverTypeCode text.
            Return Me._CompNSFReceiverTypeCode
        End Get
        Set(ByVal value As String)
            ' Stored as text, so a code such as "01" keeps its leading zero.
            Me.OnCompNSFReceiverTypeCodeChanging(value)
            Me.ReportPropertyChanging("CompNSFReceiverTypeCode")
            ' Nothing is accepted.
            Me._CompNSFReceiverTypeCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompNSFReceiverTypeCode")
            Me.OnCompNSFReceiverTypeCodeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFReceiverTypeCode.
    ''' </summary>
    Private _CompNSFReceiverTypeCode As String
    Partial Private Sub OnCompNSFReceiverTypeCodeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNSFReceiverTypeCodeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintProvEarningsSummaryInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintProvEarningsSummaryInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillPrintProvEarningsSummaryInd.
            Return Me._CompBillPrintProvEarningsSummaryInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Hook receives the proposed value.
            Me.OnCompBillPrintProvEarningsSummaryIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintProvEarningsSummaryInd")
            ' Pass-through store.
            Me._CompBillPrintProvEarningsSummaryInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintProvEarningsSummaryInd")
            Me.OnCompBillPrintProvEarningsSummaryIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintProvEarningsSummaryInd.
    ''' </summary>
    Private _CompBillPrintProvEarningsSummaryInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillPrintProvEarningsSummaryIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillPrintProvEarningsSummaryIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompPrenInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompPrenInd() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16), whose range is -32768 to 32767.
            Return Me._CompPrenInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Converting an out-of-range Integer for this property throws before the setter runs:
            ' CShort(40000) raises OverflowException, so no hook or notification fires.
            Me.OnCompPrenIndChanging(value)
            Me.ReportPropertyChanging("CompPrenInd")
            ' Pass-through store of the Nullable(Of Int16).
            Me._CompPrenInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompPrenInd")
            Me.OnCompPrenIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompPrenInd.
    ''' </summary>
    Private _CompPrenInd As Nullable(Of Global.System.Int16)
    Partial Private Sub OnCompPrenIndChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OnCompPrenIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for UserIdCreated in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UserIdCreated() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32). Nothing in this class fills it automatically; it stays
            ' Nothing unless some caller assigns it.
            Return Me._UserIdCreated
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' Follows the shared sequence. Assigning UserIdCreated on an already saved entity
            ' marks it modified like any other column, because nothing here makes it write-once.
            Me.OnUserIdCreatedChanging(value)
            Me.ReportPropertyChanging("UserIdCreated")
            ' Stored without a range check.
            Me._UserIdCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdCreated")
            Me.OnUserIdCreatedChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for UserIdCreated.
    ''' </summary>
    Private _UserIdCreated As Nullable(Of Global.System.Int32)
    Partial Private Sub OnUserIdCreatedChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnUserIdCreatedChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompNSFPassword in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompNSFPassword() As String
        Get
            ' Returns the stored text unchanged.
            Return Me._CompNSFPassword
        End Get
        Set(ByVal value As String)
            ' Handled by the same shared sequence as every other string property in this class;
            ' this class adds no special handling for this value.
            Me.OnCompNSFPasswordChanging(value)
            Me.ReportPropertyChanging("CompNSFPassword")
            ' Nothing is accepted because isNullable is True.
            Me._CompNSFPassword = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompNSFPassword")
            Me.OnCompNSFPasswordChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompNSFPassword.
    ''' </summary>
    Private _CompNSFPassword As String
    Partial Private Sub OnCompNSFPasswordChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompNSFPasswordChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for DateCreated in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DateCreated() As Nullable(Of Global.System.DateTime)
        Get
            ' Returns Nullable(Of DateTime). Nothing here means no date was recorded, which
            ' differs from DateTime.MinValue.
            Return Me._DateCreated
        End Get
        Set(ByVal value As Nullable(Of Global.System.DateTime))
            ' Nothing in this class stamps DateCreated; it changes only when a caller assigns it,
            ' and then it runs the shared sequence.
            Me.OnDateCreatedChanging(value)
            Me.ReportPropertyChanging("DateCreated")
            ' The DateTime is stored as given; this class does not adjust it.
            Me._DateCreated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DateCreated")
            Me.OnDateCreatedChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for DateCreated.
    ''' </summary>
    Private _DateCreated As Nullable(Of Global.System.DateTime)
    Partial Private Sub OnDateCreatedChanging(ByVal value As Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnDateCreatedChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for UserIdLastModified in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UserIdLastModified() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32); it is not updated when other properties change.
            Return Me._UserIdLastModified
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' Changing another property does not touch this one. UserIdLastModified changes only
            ' when assigned directly, which raises its own notifications.
            Me.OnUserIdLastModifiedChanging(value)
            Me.ReportPropertyChanging("UserIdLastModified")
            ' Stored as given.
            Me._UserIdLastModified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserIdLastModified")
            Me.OnUserIdLastModifiedChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for UserIdLastModified.
    ''' </summary>
    Private _UserIdLastModified As Nullable(Of Global.System.Int32)
    Partial Private Sub OnUserIdLastModifiedChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnUserIdLastModifiedChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for LastModifiedDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property LastModifiedDate() As Nullable(Of Global.System.DateTime)
        Get
            ' Returns Nullable(Of DateTime); no setter in this class refreshes it on edits.
            Return Me._LastModifiedDate
        End Get
        Set(ByVal value As Nullable(Of Global.System.DateTime))
            ' As with UserIdLastModified, this setter runs only on direct assignment, so edits
            ' elsewhere leave LastModifiedDate unchanged unless a caller also sets it.
            Me.OnLastModifiedDateChanging(value)
            Me.ReportPropertyChanging("LastModifiedDate")
            ' The DateTime value, including its Kind, is stored as the caller supplied it.
            Me._LastModifiedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LastModifiedDate")
            Me.OnLastModifiedDateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for LastModifiedDate.
    ''' </summary>
    Private _LastModifiedDate As Nullable(Of Global.System.DateTime)
    Partial Private Sub OnLastModifiedDateChanging(ByVal value As Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnLastModifiedDateChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompClntNotes in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompClntNotes() As String
        Get
            ' Returns the CompClntNotes text; it may be long, and it is returned whole.
            Return Me._CompClntNotes
        End Get
        Set(ByVal value As String)
            ' Shared sequence; a multiline string is stored without line-ending conversion.
            Me.OnCompClntNotesChanging(value)
            Me.ReportPropertyChanging("CompClntNotes")
            ' Nothing is accepted.
            Me._CompClntNotes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompClntNotes")
            Me.OnCompClntNotesChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompClntNotes.
    ''' </summary>
    Private _CompClntNotes As String
    Partial Private Sub OnCompClntNotesChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompClntNotesChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompInterestRate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompInterestRate() As Nullable(Of Global.System.Double)
        Get
            ' Returns Nullable(Of Double). Binary floating point cannot hold most decimal
            ' fractions exactly: 0.1 + 0.2 gives 0.30000000000000004, so exact equality tests on
            ' computed rates can fail.
            Return Me._CompInterestRate
        End Get
        Set(ByVal value As Nullable(Of Global.System.Double))
            ' The hook receives the proposed rate before anything is reported.
            Me.OnCompInterestRateChanging(value)
            Me.ReportPropertyChanging("CompInterestRate")
            ' The Double is stored as given; no range check applies, so a negative value or NaN is
            ' stored like any other.
            Me._CompInterestRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompInterestRate")
            Me.OnCompInterestRateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompInterestRate.
    ''' </summary>
    Private _CompInterestRate As Nullable(Of Global.System.Double)
    Partial Private Sub OnCompInterestRateChanging(ByVal value As Nullable(Of Global.System.Double))
    End Sub
    Partial Private Sub OnCompInterestRateChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompActivateInterestInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompActivateInterestInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns Nullable(Of Single); this class does not link it to CompInterestRate.
            Return Me._CompActivateInterestInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Setting CompActivateInterestInd does not change CompInterestRate or TranIdInterest.
            Me.OnCompActivateInterestIndChanging(value)
            Me.ReportPropertyChanging("CompActivateInterestInd")
            ' Pass-through store.
            Me._CompActivateInterestInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompActivateInterestInd")
            Me.OnCompActivateInterestIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompActivateInterestInd.
    ''' </summary>
    Private _CompActivateInterestInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompActivateInterestIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompActivateInterestIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for TranIdInterest in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property TranIdInterest() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32) for TranIdInterest.
            Return Me._TranIdInterest
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' Stored as a bare integer; this class defines no navigation property or relationship
            ' for it.
            Me.OnTranIdInterestChanging(value)
            Me.ReportPropertyChanging("TranIdInterest")
            ' Stored as given.
            Me._TranIdInterest = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TranIdInterest")
            Me.OnTranIdInterestChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TranIdInterest.
    ''' </summary>
    Private _TranIdInterest As Nullable(Of Global.System.Int32)
    Partial Private Sub OnTranIdInterestChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnTranIdInterestChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompHCFAAddressOnLeftInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompHCFAAddressOnLeftInd() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompHCFAAddressOnLeftInd.
            Return Me._CompHCFAAddressOnLeftInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Hook receives the proposed value.
            Me.OnCompHCFAAddressOnLeftIndChanging(value)
            Me.ReportPropertyChanging("CompHCFAAddressOnLeftInd")
            ' Pass-through store.
            Me._CompHCFAAddressOnLeftInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompHCFAAddressOnLeftInd")
            Me.OnCompHCFAAddressOnLeftIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompHCFAAddressOnLeftInd.
    ''' </summary>
    Private _CompHCFAAddressOnLeftInd As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompHCFAAddressOnLeftIndChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompHCFAAddressOnLeftIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEDIContactName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEDIContactName() As String
        Get
            ' Returns the CompEDIContactName text.
            Return Me._CompEDIContactName
        End Get
        Set(ByVal value As String)
            ' Shared sequence; no trimming.
            Me.OnCompEDIContactNameChanging(value)
            Me.ReportPropertyChanging("CompEDIContactName")
            ' Nothing accepted.
            Me._CompEDIContactName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEDIContactName")
            Me.OnCompEDIContactNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEDIContactName.
    ''' </summary>
    Private _CompEDIContactName As String
    Partial Private Sub OnCompEDIContactNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEDIContactNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEDIContactNbr in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEDIContactNbr() As String
        Get
            ' Returns CompEDIContactNbr as text, so punctuation within the number is kept.
            Return Me._CompEDIContactNbr
        End Get
        Set(ByVal value As String)
            ' No digit-only rule is applied.
            Me.OnCompEDIContactNbrChanging(value)
            Me.ReportPropertyChanging("CompEDIContactNbr")
            ' Nothing accepted.
            Me._CompEDIContactNbr = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEDIContactNbr")
            Me.OnCompEDIContactNbrChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEDIContactNbr.
    ''' </summary>
    Private _CompEDIContactNbr As String
    Partial Private Sub OnCompEDIContactNbrChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEDIContactNbrChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEDIContactType in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEDIContactType() As String
        Get
            ' Returns CompEDIContactType text.
            Return Me._CompEDIContactType
        End Get
        Set(ByVal value As String)
            ' Free text; any restriction to a code list would have to come from a hook
            ' implementation.
            Me.OnCompEDIContactTypeChanging(value)
            Me.ReportPropertyChanging("CompEDIContactType")
            ' Nothing accepted.
            Me._CompEDIContactType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEDIContactType")
            Me.OnCompEDIContactTypeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEDIContactType.
    ''' </summary>
    Private _CompEDIContactType As String
    Partial Private Sub OnCompEDIContactTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEDIContactTypeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEDINumber in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEDINumber() As String
        Get
            ' Returns CompEDINumber, stored as a String even though its name ends in Number, so
            ' leading zeros and letters survive.
            Return Me._CompEDINumber
        End Get
        Set(ByVal value As String)
            ' Follows the shared sequence.
            Me.OnCompEDINumberChanging(value)
            Me.ReportPropertyChanging("CompEDINumber")
            ' Nothing accepted.
            Me._CompEDINumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEDINumber")
            Me.OnCompEDINumberChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEDINumber.
    ''' </summary>
    Private _CompEDINumber As String
    Partial Private Sub OnCompEDINumberChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEDINumberChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompReceiverName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompReceiverName() As String
        Get
            ' Returns CompReceiverName text.
            Return Me._CompReceiverName
        End Get
        Set(ByVal value As String)
            ' Shared sequence; not tied to CompNSFReceiverId or CompReceiverID.
            Me.OnCompReceiverNameChanging(value)
            Me.ReportPropertyChanging("CompReceiverName")
            ' Nothing accepted.
            Me._CompReceiverName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompReceiverName")
            Me.OnCompReceiverNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompReceiverName.
    ''' </summary>
    Private _CompReceiverName As String
    Partial Private Sub OnCompReceiverNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompReceiverNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompReceiverID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompReceiverID() As String
        Get
            ' Returns CompReceiverID as a string; it is separate from the integer key CompanyID.
            Return Me._CompReceiverID
        End Get
        Set(ByVal value As String)
            ' Setting this raises only its own notifications.
            Me.OnCompReceiverIDChanging(value)
            Me.ReportPropertyChanging("CompReceiverID")
            ' Nothing accepted.
            Me._CompReceiverID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompReceiverID")
            Me.OnCompReceiverIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompReceiverID.
    ''' </summary>
    Private _CompReceiverID As String
    Partial Private Sub OnCompReceiverIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompReceiverIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceName() As String
        Get
            ' Returns CompServiceName; the CompService properties are independent of the main
            ' address properties CompName and CompAddressOne.
            Return Me._CompServiceName
        End Get
        Set(ByVal value As String)
            ' Changing the service name does not copy into or from CompName.
            Me.OnCompServiceNameChanging(value)
            Me.ReportPropertyChanging("CompServiceName")
            ' Nothing accepted.
            Me._CompServiceName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceName")
            Me.OnCompServiceNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceName.
    ''' </summary>
    Private _CompServiceName As String
    Partial Private Sub OnCompServiceNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceAddressOne in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceAddressOne() As String
        Get
            ' Returns the first line of the service address.
            Return Me._CompServiceAddressOne
        End Get
        Set(ByVal value As String)
            ' Shared sequence; independent of CompAddressOne.
            Me.OnCompServiceAddressOneChanging(value)
            Me.ReportPropertyChanging("CompServiceAddressOne")
            ' Nothing accepted.
            Me._CompServiceAddressOne = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceAddressOne")
            Me.OnCompServiceAddressOneChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceAddressOne.
    ''' </summary>
    Private _CompServiceAddressOne As String
    Partial Private Sub OnCompServiceAddressOneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceAddressOneChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceAddressTwo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceAddressTwo() As String
        Get
            ' Returns the second service address line.
            Return Me._CompServiceAddressTwo
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompServiceAddressTwoChanging(value)
            Me.ReportPropertyChanging("CompServiceAddressTwo")
            ' Nothing accepted.
            Me._CompServiceAddressTwo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceAddressTwo")
            Me.OnCompServiceAddressTwoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceAddressTwo.
    ''' </summary>
    Private _CompServiceAddressTwo As String
    Partial Private Sub OnCompServiceAddressTwoChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceAddressTwoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceCity in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceCity() As String
        Get
            ' Returns the service city text.
            Return Me._CompServiceCity
        End Get
        Set(ByVal value As String)
            ' Shared sequence; no lookup against a city list.
            Me.OnCompServiceCityChanging(value)
            Me.ReportPropertyChanging("CompServiceCity")
            ' Nothing accepted.
            Me._CompServiceCity = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceCity")
            Me.OnCompServiceCityChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceCity.
    ''' </summary>
    Private _CompServiceCity As String
    Partial Private Sub OnCompServiceCityChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceCityChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceState in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceState() As String
        Get
            ' Returns the service state text.
            Return Me._CompServiceState
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompServiceStateChanging(value)
            Me.ReportPropertyChanging("CompServiceState")
            ' Nothing accepted.
            Me._CompServiceState = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceState")
            Me.OnCompServiceStateChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceState.
    ''' </summary>
    Private _CompServiceState As String
    Partial Private Sub OnCompServiceStateChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceStateChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceZipcode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceZipcode() As String
        Get
            ' Returns CompServiceZipcode; note its lowercase "code", unlike CompZIpCode.
            Return Me._CompServiceZipcode
        End Get
        Set(ByVal value As String)
            ' The hook name uses the same spelling, OnCompServiceZipcodeChanging, and an
            ' implementation must match it exactly.
            Me.OnCompServiceZipcodeChanging(value)
            Me.ReportPropertyChanging("CompServiceZipcode")
            ' Nothing accepted.
            Me._CompServiceZipcode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceZipcode")
            Me.OnCompServiceZipcodeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceZipcode.
    ''' </summary>
    Private _CompServiceZipcode As String
    Partial Private Sub OnCompServiceZipcodeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceZipcodeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceTaxID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceTaxID() As String
        Get
            ' Returns CompServiceTaxID text.
            Return Me._CompServiceTaxID
        End Get
        Set(ByVal value As String)
            ' Independent of CompTaxId; setting one never changes the other.
            Me.OnCompServiceTaxIDChanging(value)
            Me.ReportPropertyChanging("CompServiceTaxID")
            ' Nothing accepted.
            Me._CompServiceTaxID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceTaxID")
            Me.OnCompServiceTaxIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceTaxID.
    ''' </summary>
    Private _CompServiceTaxID As String
    Partial Private Sub OnCompServiceTaxIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceTaxIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServiceTaxIDType in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServiceTaxIDType() As String
        Get
            ' Returns CompServiceTaxIDType text.
            Return Me._CompServiceTaxIDType
        End Get
        Set(ByVal value As String)
            ' Not validated against CompServiceTaxID; the two are stored separately.
            Me.OnCompServiceTaxIDTypeChanging(value)
            Me.ReportPropertyChanging("CompServiceTaxIDType")
            ' Nothing accepted.
            Me._CompServiceTaxIDType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServiceTaxIDType")
            Me.OnCompServiceTaxIDTypeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServiceTaxIDType.
    ''' </summary>
    Private _CompServiceTaxIDType As String
    Partial Private Sub OnCompServiceTaxIDTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServiceTaxIDTypeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompUseForBox33 in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompUseForBox33() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for CompUseForBox33.
            Return Me._CompUseForBox33
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Hook receives the proposed Int16 value, possibly Nothing.
            Me.OnCompUseForBox33Changing(value)
            Me.ReportPropertyChanging("CompUseForBox33")
            ' Pass-through store; no check for specific allowed values.
            Me._CompUseForBox33 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompUseForBox33")
            Me.OnCompUseForBox33Changed()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompUseForBox33.
    ''' </summary>
    Private _CompUseForBox33 As Nullable(Of Global.System.Int16)
    Partial Private Sub OnCompUseForBox33Changing(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OnCompUseForBox33Changed()
    End Sub

    ''' <summary>
    ''' There are no comments for CompAutoArchive in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompAutoArchive() As Nullable(Of Global.System.Int32)
        Get
            ' Returns Nullable(Of Int32) for CompAutoArchive.
            Return Me._CompAutoArchive
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int32))
            ' Setting this value only records it; no archiving is started from this setter.
            Me.OnCompAutoArchiveChanging(value)
            Me.ReportPropertyChanging("CompAutoArchive")
            ' Stored as given.
            Me._CompAutoArchive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompAutoArchive")
            Me.OnCompAutoArchiveChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompAutoArchive.
    ''' </summary>
    Private _CompAutoArchive As Nullable(Of Global.System.Int32)
    Partial Private Sub OnCompAutoArchiveChanging(ByVal value As Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnCompAutoArchiveChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillToPosition in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillToPosition() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillToPosition.
            Return Me._CompBillToPosition
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Not linked to CompBillToLeft or CompBillToTop in this class.
            Me.OnCompBillToPositionChanging(value)
            Me.ReportPropertyChanging("CompBillToPosition")
            ' Pass-through store.
            Me._CompBillToPosition = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillToPosition")
            Me.OnCompBillToPositionChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillToPosition.
    ''' </summary>
    Private _CompBillToPosition As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillToPositionChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillToPositionChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompInsrLabelPos in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompInsrLabelPos() As Nullable(Of Global.System.Double)
        Get
            ' Returns Nullable(Of Double); unlike the Single-typed position values, this one has
            ' double precision.
            Return Me._CompInsrLabelPos
        End Get
        Set(ByVal value As Nullable(Of Global.System.Double))
            ' Hook receives the proposed Double.
            Me.OnCompInsrLabelPosChanging(value)
            Me.ReportPropertyChanging("CompInsrLabelPos")
            ' Stored as given.
            Me._CompInsrLabelPos = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompInsrLabelPos")
            Me.OnCompInsrLabelPosChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompInsrLabelPos.
    ''' </summary>
    Private _CompInsrLabelPos As Nullable(Of Global.System.Double)
    Partial Private Sub OnCompInsrLabelPosChanging(ByVal value As Nullable(Of Global.System.Double))
    End Sub
    Partial Private Sub OnCompInsrLabelPosChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompIntrchgSndrID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompIntrchgSndrID() As String
        Get
            ' Returns the CompIntrchgSndrID text.
            Return Me._CompIntrchgSndrID
        End Get
        Set(ByVal value As String)
            ' Shared sequence; no padding to a fixed width is applied.
            Me.OnCompIntrchgSndrIDChanging(value)
            Me.ReportPropertyChanging("CompIntrchgSndrID")
            ' Nothing accepted.
            Me._CompIntrchgSndrID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompIntrchgSndrID")
            Me.OnCompIntrchgSndrIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompIntrchgSndrID.
    ''' </summary>
    Private _CompIntrchgSndrID As String
    Partial Private Sub OnCompIntrchgSndrIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompIntrchgSndrIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompIntrchgSndrIDType in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompIntrchgSndrIDType() As String
        Get
            ' Returns the CompIntrchgSndrIDType text.
            Return Me._CompIntrchgSndrIDType
        End Get
        Set(ByVal value As String)
            ' Stored independently of CompIntrchgSndrID.
            Me.OnCompIntrchgSndrIDTypeChanging(value)
            Me.ReportPropertyChanging("CompIntrchgSndrIDType")
            ' Nothing accepted.
            Me._CompIntrchgSndrIDType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompIntrchgSndrIDType")
            Me.OnCompIntrchgSndrIDTypeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompIntrchgSndrIDType.
    ''' </summary>
    Private _CompIntrchgSndrIDType As String
    Partial Private Sub OnCompIntrchgSndrIDTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompIntrchgSndrIDTypeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompIntrchgRcvrIDType in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompIntrchgRcvrIDType() As String
        Get
            ' Returns the CompIntrchgRcvrIDType text.
            Return Me._CompIntrchgRcvrIDType
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompIntrchgRcvrIDTypeChanging(value)
            Me.ReportPropertyChanging("CompIntrchgRcvrIDType")
            ' Nothing accepted.
            Me._CompIntrchgRcvrIDType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompIntrchgRcvrIDType")
            Me.OnCompIntrchgRcvrIDTypeChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompIntrchgRcvrIDType.
    ''' </summary>
    Private _CompIntrchgRcvrIDType As String
    Partial Private Sub OnCompIntrchgRcvrIDTypeChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompIntrchgRcvrIDTypeChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintSepPmnts in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintSepPmnts() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for CompBillPrintSepPmnts.
            Return Me._CompBillPrintSepPmnts
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' An out-of-range source value fails in the caller's conversion to Int16, before this
            ' hook runs.
            Me.OnCompBillPrintSepPmntsChanging(value)
            Me.ReportPropertyChanging("CompBillPrintSepPmnts")
            ' Pass-through store.
            Me._CompBillPrintSepPmnts = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintSepPmnts")
            Me.OnCompBillPrintSepPmntsChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintSepPmnts.
    ''' </summary>
    Private _CompBillPrintSepPmnts As Nullable(Of Global.System.Int16)
    Partial Private Sub OnCompBillPrintSepPmntsChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OnCompBillPrintSepPmntsChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompCompleteISARec in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompCompleteISARec() As String
        Get
            ' Returns the stored CompCompleteISARec text whole, with no parsing into parts.
            Return Me._CompCompleteISARec
        End Get
        Set(ByVal value As String)
            ' Shared sequence; the string is stored exactly, with any delimiters kept.
            Me.OnCompCompleteISARecChanging(value)
            Me.ReportPropertyChanging("CompCompleteISARec")
            ' Nothing accepted.
            Me._CompCompleteISARec = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompCompleteISARec")
            Me.OnCompCompleteISARecChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompCompleteISARec.
    ''' </summary>
    Private _CompCompleteISARec As String
    Partial Private Sub OnCompCompleteISARecChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompCompleteISARecChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompCompleteGSRec in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompCompleteGSRec() As String
        Get
            ' Returns the stored CompCompleteGSRec text whole.
            Return Me._CompCompleteGSRec
        End Get
        Set(ByVal value As String)
            ' Independent of CompCompleteISARec.
            Me.OnCompCompleteGSRecChanging(value)
            Me.ReportPropertyChanging("CompCompleteGSRec")
            ' Nothing accepted.
            Me._CompCompleteGSRec = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompCompleteGSRec")
            Me.OnCompCompleteGSRecChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompCompleteGSRec.
    ''' </summary>
    Private _CompCompleteGSRec As String
    Partial Private Sub OnCompCompleteGSRecChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompCompleteGSRecChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compRxUseSystem in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compRxUseSystem() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16). The property name begins with a lowercase "comp", and
            ' the tracker literal and hook names keep that case.
            Return Me._compRxUseSystem
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' The hook is named OncompRxUseSystemChanging with a lowercase c, and an
            ' implementation must use that exact name.
            Me.OncompRxUseSystemChanging(value)
            Me.ReportPropertyChanging("compRxUseSystem")
            ' Pass-through store.
            Me._compRxUseSystem = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("compRxUseSystem")
            Me.OncompRxUseSystemChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compRxUseSystem.
    ''' </summary>
    Private _compRxUseSystem As Nullable(Of Global.System.Int16)
    Partial Private Sub OncompRxUseSystemChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OncompRxUseSystemChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compRxUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compRxUserID() As String
        Get
            ' Returns the compRxUserID text.
            Return Me._compRxUserID
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompRxUserIDChanging(value)
            Me.ReportPropertyChanging("compRxUserID")
            ' Nothing accepted.
            Me._compRxUserID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compRxUserID")
            Me.OncompRxUserIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compRxUserID.
    ''' </summary>
    Private _compRxUserID As String
    Partial Private Sub OncompRxUserIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompRxUserIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compRxUserName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compRxUserName() As String
        Get
            ' Returns the compRxUserName text.
            Return Me._compRxUserName
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompRxUserNameChanging(value)
            Me.ReportPropertyChanging("compRxUserName")
            ' Nothing accepted.
            Me._compRxUserName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compRxUserName")
            Me.OncompRxUserNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compRxUserName.
    ''' </summary>
    Private _compRxUserName As String
    Partial Private Sub OncompRxUserNameChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompRxUserNameChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compFax in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compFax() As String
        Get
            ' Returns the compFax text; it is separate from CompPhone.
            Return Me._compFax
        End Get
        Set(ByVal value As String)
            ' No phone-number format rule applies.
            Me.OncompFaxChanging(value)
            Me.ReportPropertyChanging("compFax")
            ' Nothing accepted.
            Me._compFax = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compFax")
            Me.OncompFaxChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compFax.
    ''' </summary>
    Private _compFax As String
    Partial Private Sub OncompFaxChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompFaxChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compRxCallBackNbr in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compRxCallBackNbr() As String
        Get
            ' Returns compRxCallBackNbr as text.
            Return Me._compRxCallBackNbr
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompRxCallBackNbrChanging(value)
            Me.ReportPropertyChanging("compRxCallBackNbr")
            ' Nothing accepted.
            Me._compRxCallBackNbr = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compRxCallBackNbr")
            Me.OncompRxCallBackNbrChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compRxCallBackNbr.
    ''' </summary>
    Private _compRxCallBackNbr As String
    Partial Private Sub OncompRxCallBackNbrChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompRxCallBackNbrChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compUsingGEDI in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compUsingGEDI() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for compUsingGEDI.
            Return Me._compUsingGEDI
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' The setter only records the value; it does not touch GEDISwitchUserID or
            ' GEDIUserPass.
            Me.OncompUsingGEDIChanging(value)
            Me.ReportPropertyChanging("compUsingGEDI")
            ' Pass-through store.
            Me._compUsingGEDI = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("compUsingGEDI")
            Me.OncompUsingGEDIChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compUsingGEDI.
    ''' </summary>
    Private _compUsingGEDI As Nullable(Of Global.System.Int16)
    Partial Private Sub OncompUsingGEDIChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OncompUsingGEDIChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compUseCCProc in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compUseCCProc() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for compUseCCProc.
            Return Me._compUseCCProc
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Recording this value does not change compCCMerchantID or compCCRegKey.
            Me.OncompUseCCProcChanging(value)
            Me.ReportPropertyChanging("compUseCCProc")
            ' Pass-through store.
            Me._compUseCCProc = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("compUseCCProc")
            Me.OncompUseCCProcChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compUseCCProc.
    ''' </summary>
    Private _compUseCCProc As Nullable(Of Global.System.Int16)
    Partial Private Sub OncompUseCCProcChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OncompUseCCProcChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compCCMerchantID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compCCMerchantID() As String
        Get
            ' Returns compCCMerchantID text.
            Return Me._compCCMerchantID
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompCCMerchantIDChanging(value)
            Me.ReportPropertyChanging("compCCMerchantID")
            ' Nothing accepted.
            Me._compCCMerchantID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compCCMerchantID")
            Me.OncompCCMerchantIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compCCMerchantID.
    ''' </summary>
    Private _compCCMerchantID As String
    Partial Private Sub OncompCCMerchantIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompCCMerchantIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compCCRegKey in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compCCRegKey() As String
        Get
            ' Returns compCCRegKey text unchanged.
            Return Me._compCCRegKey
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompCCRegKeyChanging(value)
            Me.ReportPropertyChanging("compCCRegKey")
            ' Nothing accepted.
            Me._compCCRegKey = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compCCRegKey")
            Me.OncompCCRegKeyChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compCCRegKey.
    ''' </summary>
    Private _compCCRegKey As String
    Partial Private Sub OncompCCRegKeyChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompCCRegKeyChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compProcAmex in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compProcAmex() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for compProcAmex.
            Return Me._compProcAmex
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Independent of compProcDiscover.
            Me.OncompProcAmexChanging(value)
            Me.ReportPropertyChanging("compProcAmex")
            ' Pass-through store.
            Me._compProcAmex = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("compProcAmex")
            Me.OncompProcAmexChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compProcAmex.
    ''' </summary>
    Private _compProcAmex As Nullable(Of Global.System.Int16)
    Partial Private Sub OncompProcAmexChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OncompProcAmexChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compProcDiscover in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compProcDiscover() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for compProcDiscover.
            Return Me._compProcDiscover
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Shared sequence.
            Me.OncompProcDiscoverChanging(value)
            Me.ReportPropertyChanging("compProcDiscover")
            ' Pass-through store.
            Me._compProcDiscover = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("compProcDiscover")
            Me.OncompProcDiscoverChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compProcDiscover.
    ''' </summary>
    Private _compProcDiscover As Nullable(Of Global.System.Int16)
    Partial Private Sub OncompProcDiscoverChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OncompProcDiscoverChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompLogo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompLogo() As Byte()
        Get
            ' CompLogo has the only getter in this class that passes its field through
            ' StructuralObject.GetValidValue; every other getter returns its field directly.
            Return StructuralObject.GetValidValue(Me._CompLogo)
        End Get
        Set(ByVal value As Byte())
            ' The hook receives the incoming Byte() array reference, which may be Nothing.
            Me.OnCompLogoChanging(value)
            Me.ReportPropertyChanging("CompLogo")
            ' With isNullable True, SetValidValue accepts Nothing for the binary column. Editing
            ' bytes inside an array obtained earlier does not go through this setter, so it raises
            ' no notifications.
            Me._CompLogo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompLogo")
            Me.OnCompLogoChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field holding the logo bytes; Nothing on a new instance.
    ''' </summary>
    Private _CompLogo As Byte()
    Partial Private Sub OnCompLogoChanging(ByVal value As Byte())
    End Sub
    Partial Private Sub OnCompLogoChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompLogoScale in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompLogoScale() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for CompLogoScale.
            Return Me._CompLogoScale
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Not linked to CompLogo in this class; setting the scale does not require a logo.
            Me.OnCompLogoScaleChanging(value)
            Me.ReportPropertyChanging("CompLogoScale")
            ' Pass-through store; Int16 range applies.
            Me._CompLogoScale = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompLogoScale")
            Me.OnCompLogoScaleChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompLogoScale.
    ''' </summary>
    Private _CompLogoScale As Nullable(Of Global.System.Int16)
    Partial Private Sub OnCompLogoScaleChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OnCompLogoScaleChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillToLeft in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillToLeft() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillToLeft.
            Return Me._CompBillToLeft
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' CompBillToLeft, CompBillToTop, CompBillFromLeft and CompBillFromTop are four
            ' separate coordinates, each raising its own notifications.
            Me.OnCompBillToLeftChanging(value)
            Me.ReportPropertyChanging("CompBillToLeft")
            ' Pass-through store.
            Me._CompBillToLeft = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillToLeft")
            Me.OnCompBillToLeftChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillToLeft.
    ''' </summary>
    Private _CompBillToLeft As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillToLeftChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillToLeftChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillToTop in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillToTop() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillToTop.
            Return Me._CompBillToTop
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Shared sequence.
            Me.OnCompBillToTopChanging(value)
            Me.ReportPropertyChanging("CompBillToTop")
            ' Pass-through store.
            Me._CompBillToTop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillToTop")
            Me.OnCompBillToTopChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillToTop.
    ''' </summary>
    Private _CompBillToTop As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillToTopChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillToTopChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillFromLeft in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillFromLeft() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillFromLeft.
            Return Me._CompBillFromLeft
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Shared sequence.
            Me.OnCompBillFromLeftChanging(value)
            Me.ReportPropertyChanging("CompBillFromLeft")
            ' Pass-through store.
            Me._CompBillFromLeft = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillFromLeft")
            Me.OnCompBillFromLeftChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillFromLeft.
    ''' </summary>
    Private _CompBillFromLeft As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillFromLeftChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillFromLeftChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillFromTop in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillFromTop() As Nullable(Of Global.System.Single)
        Get
            ' Returns the Nullable(Of Single) for CompBillFromTop.
            Return Me._CompBillFromTop
        End Get
        Set(ByVal value As Nullable(Of Global.System.Single))
            ' Shared sequence.
            Me.OnCompBillFromTopChanging(value)
            Me.ReportPropertyChanging("CompBillFromTop")
            ' Pass-through store.
            Me._CompBillFromTop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillFromTop")
            Me.OnCompBillFromTopChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillFromTop.
    ''' </summary>
    Private _CompBillFromTop As Nullable(Of Global.System.Single)
    Partial Private Sub OnCompBillFromTopChanging(ByVal value As Nullable(Of Global.System.Single))
    End Sub
    Partial Private Sub OnCompBillFromTopChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEmailMessage in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEmailMessage() As String
        Get
            ' Returns CompEmailMessage text whole.
            Return Me._CompEmailMessage
        End Get
        Set(ByVal value As String)
            ' The setter only records the text; no message is sent.
            Me.OnCompEmailMessageChanging(value)
            Me.ReportPropertyChanging("CompEmailMessage")
            ' Nothing accepted.
            Me._CompEmailMessage = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEmailMessage")
            Me.OnCompEmailMessageChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEmailMessage.
    ''' </summary>
    Private _CompEmailMessage As String
    Partial Private Sub OnCompEmailMessageChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEmailMessageChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compHCCustID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compHCCustID() As String
        Get
            ' Returns compHCCustID text.
            Return Me._compHCCustID
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompHCCustIDChanging(value)
            Me.ReportPropertyChanging("compHCCustID")
            ' Nothing accepted.
            Me._compHCCustID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compHCCustID")
            Me.OncompHCCustIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compHCCustID.
    ''' </summary>
    Private _compHCCustID As String
    Partial Private Sub OncompHCCustIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompHCCustIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compHCInstID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compHCInstID() As String
        Get
            ' Returns compHCInstID text.
            Return Me._compHCInstID
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompHCInstIDChanging(value)
            Me.ReportPropertyChanging("compHCInstID")
            ' Nothing accepted.
            Me._compHCInstID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compHCInstID")
            Me.OncompHCInstIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compHCInstID.
    ''' </summary>
    Private _compHCInstID As String
    Partial Private Sub OncompHCInstIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompHCInstIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compHCUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compHCUserID() As String
        Get
            ' Returns compHCUserID text.
            Return Me._compHCUserID
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OncompHCUserIDChanging(value)
            Me.ReportPropertyChanging("compHCUserID")
            ' Nothing accepted.
            Me._compHCUserID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compHCUserID")
            Me.OncompHCUserIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compHCUserID.
    ''' </summary>
    Private _compHCUserID As String
    Partial Private Sub OncompHCUserIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompHCUserIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for compHCPassword in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property compHCPassword() As String
        Get
            ' Returns compHCPassword text unchanged.
            Return Me._compHCPassword
        End Get
        Set(ByVal value As String)
            ' Shared sequence, the same as the other string columns.
            Me.OncompHCPasswordChanging(value)
            Me.ReportPropertyChanging("compHCPassword")
            ' Nothing accepted.
            Me._compHCPassword = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("compHCPassword")
            Me.OncompHCPasswordChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for compHCPassword.
    ''' </summary>
    Private _compHCPassword As String
    Partial Private Sub OncompHCPasswordChanging(ByVal value As String)
    End Sub
    Partial Private Sub OncompHCPasswordChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for GEDISwitchUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property GEDISwitchUserID() As String
        Get
            ' Returns GEDISwitchUserID text; this property name has no "Comp" prefix.
            Return Me._GEDISwitchUserID
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnGEDISwitchUserIDChanging(value)
            Me.ReportPropertyChanging("GEDISwitchUserID")
            ' Nothing accepted.
            Me._GEDISwitchUserID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("GEDISwitchUserID")
            Me.OnGEDISwitchUserIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for GEDISwitchUserID.
    ''' </summary>
    Private _GEDISwitchUserID As String
    Partial Private Sub OnGEDISwitchUserIDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnGEDISwitchUserIDChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for GEDIUserPass in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property GEDIUserPass() As String
        Get
            ' Returns GEDIUserPass text.
            Return Me._GEDIUserPass
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnGEDIUserPassChanging(value)
            Me.ReportPropertyChanging("GEDIUserPass")
            ' Nothing accepted.
            Me._GEDIUserPass = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("GEDIUserPass")
            Me.OnGEDIUserPassChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for GEDIUserPass.
    ''' </summary>
    Private _GEDIUserPass As String
    Partial Private Sub OnGEDIUserPassChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnGEDIUserPassChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompServicePhone in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompServicePhone() As String
        Get
            ' Returns CompServicePhone text; it is independent of CompPhone.
            Return Me._CompServicePhone
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompServicePhoneChanging(value)
            Me.ReportPropertyChanging("CompServicePhone")
            ' Nothing accepted.
            Me._CompServicePhone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompServicePhone")
            Me.OnCompServicePhoneChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompServicePhone.
    ''' </summary>
    Private _CompServicePhone As String
    Partial Private Sub OnCompServicePhoneChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompServicePhoneChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompOrgNPI in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompOrgNPI() As String
        Get
            ' Returns CompOrgNPI as a string, so leading zeros survive.
            Return Me._CompOrgNPI
        End Get
        Set(ByVal value As String)
            ' No check-digit rule is applied here.
            Me.OnCompOrgNPIChanging(value)
            Me.ReportPropertyChanging("CompOrgNPI")
            ' Nothing accepted.
            Me._CompOrgNPI = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompOrgNPI")
            Me.OnCompOrgNPIChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompOrgNPI.
    ''' </summary>
    Private _CompOrgNPI As String
    Partial Private Sub OnCompOrgNPIChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompOrgNPIChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompBillPrintFutApptsInd in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompBillPrintFutApptsInd() As Nullable(Of Global.System.Int16)
        Get
            ' Returns Nullable(Of Int16) for CompBillPrintFutApptsInd.
            Return Me._CompBillPrintFutApptsInd
        End Get
        Set(ByVal value As Nullable(Of Global.System.Int16))
            ' Shared sequence.
            Me.OnCompBillPrintFutApptsIndChanging(value)
            Me.ReportPropertyChanging("CompBillPrintFutApptsInd")
            ' Pass-through store.
            Me._CompBillPrintFutApptsInd = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CompBillPrintFutApptsInd")
            Me.OnCompBillPrintFutApptsIndChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompBillPrintFutApptsInd.
    ''' </summary>
    Private _CompBillPrintFutApptsInd As Nullable(Of Global.System.Int16)
    Partial Private Sub OnCompBillPrintFutApptsIndChanging(ByVal value As Nullable(Of Global.System.Int16))
    End Sub
    Partial Private Sub OnCompBillPrintFutApptsIndChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompFTPHost in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompFTPHost() As String
        Get
            ' Returns CompFTPHost text; no connection is made.
            Return Me._CompFTPHost
        End Get
        Set(ByVal value As String)
            ' Shared sequence; the host text is not resolved or validated.
            Me.OnCompFTPHostChanging(value)
            Me.ReportPropertyChanging("CompFTPHost")
            ' Nothing accepted.
            Me._CompFTPHost = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompFTPHost")
            Me.OnCompFTPHostChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompFTPHost.
    ''' </summary>
    Private _CompFTPHost As String
    Partial Private Sub OnCompFTPHostChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompFTPHostChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompFTPPass in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompFTPPass() As String
        Get
            ' Returns CompFTPPass text unchanged.
            Return Me._CompFTPPass
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompFTPPassChanging(value)
            Me.ReportPropertyChanging("CompFTPPass")
            ' Nothing accepted.
            Me._CompFTPPass = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompFTPPass")
            Me.OnCompFTPPassChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompFTPPass.
    ''' </summary>
    Private _CompFTPPass As String
    Partial Private Sub OnCompFTPPassChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompFTPPassChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompFTPUser in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompFTPUser() As String
        Get
            ' Returns CompFTPUser text.
            Return Me._CompFTPUser
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompFTPUserChanging(value)
            Me.ReportPropertyChanging("CompFTPUser")
            ' Nothing accepted.
            Me._CompFTPUser = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompFTPUser")
            Me.OnCompFTPUserChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompFTPUser.
    ''' </summary>
    Private _CompFTPUser As String
    Partial Private Sub OnCompFTPUserChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompFTPUserChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompFTPPort in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompFTPPort() As String
        Get
            ' CompFTPPort is a String, so callers that need a number must parse it:
            ' Integer.Parse("21") gives 21, Integer.Parse("") throws FormatException, and Nothing
            ' throws ArgumentNullException.
            Return Me._CompFTPPort
        End Get
        Set(ByVal value As String)
            ' No numeric check happens here, so text such as "abc" is stored.
            Me.OnCompFTPPortChanging(value)
            Me.ReportPropertyChanging("CompFTPPort")
            ' Nothing accepted.
            Me._CompFTPPort = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompFTPPort")
            Me.OnCompFTPPortChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompFTPPort.
    ''' </summary>
    Private _CompFTPPort As String
    Partial Private Sub OnCompFTPPortChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompFTPPortChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompFTPFldrPath in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompFTPFldrPath() As String
        Get
            ' Returns CompFTPFldrPath text as stored, with no separator normalization.
            Return Me._CompFTPFldrPath
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompFTPFldrPathChanging(value)
            Me.ReportPropertyChanging("CompFTPFldrPath")
            ' Nothing accepted.
            Me._CompFTPFldrPath = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompFTPFldrPath")
            Me.OnCompFTPFldrPathChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompFTPFldrPath.
    ''' </summary>
    Private _CompFTPFldrPath As String
    Partial Private Sub OnCompFTPFldrPathChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompFTPFldrPathChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompEmail in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompEmail() As String
        Get
            ' Returns CompEmail text.
            Return Me._CompEmail
        End Get
        Set(ByVal value As String)
            ' No address syntax check.
            Me.OnCompEmailChanging(value)
            Me.ReportPropertyChanging("CompEmail")
            ' Nothing accepted.
            Me._CompEmail = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompEmail")
            Me.OnCompEmailChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompEmail.
    ''' </summary>
    Private _CompEmail As String
    Partial Private Sub OnCompEmailChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompEmailChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompOrgTaxonomy in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompOrgTaxonomy() As String
        Get
            ' Returns CompOrgTaxonomy text.
            Return Me._CompOrgTaxonomy
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompOrgTaxonomyChanging(value)
            Me.ReportPropertyChanging("CompOrgTaxonomy")
            ' Nothing accepted.
            Me._CompOrgTaxonomy = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompOrgTaxonomy")
            Me.OnCompOrgTaxonomyChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompOrgTaxonomy.
    ''' </summary>
    Private _CompOrgTaxonomy As String
    Partial Private Sub OnCompOrgTaxonomyChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompOrgTaxonomyChanged()
    End Sub

    ''' <summary>
    ''' There are no comments for CompCLIA in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CompCLIA() As String
        Get
            ' Returns CompCLIA text.
            Return Me._CompCLIA
        End Get
        Set(ByVal value As String)
            ' Shared sequence.
            Me.OnCompCLIAChanging(value)
            Me.ReportPropertyChanging("CompCLIA")
            ' Nothing accepted.
            Me._CompCLIA = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CompCLIA")
            Me.OnCompCLIAChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for CompCLIA, the last mapped column.
    ''' </summary>
    Private _CompCLIA As String
    Partial Private Sub OnCompCLIAChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCompCLIAChanged()
    End Sub

    #End Region

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Company object.
    ''' </summary>
    ''' <param name="companyID">Initial value of the CompanyID property.</param>
    Public Shared Function CreateCompany(ByVal companyID As Integer) As Company
        ' A new EntityObject starts detached from any context, so the key assignment that follows
        ' is not blocked by the rule against changing a tracked entity's key.
        Dim newCompany As New Company()
        ' The key goes through the property, so the equality guard applies. CreateCompany(0)
        ' matches the field's default of 0, and no hook or notification fires. CreateCompany(5)
        ' differs from 0, so the full sequence runs.
        newCompany.CompanyID = companyID
        ' Returns the instance with only CompanyID set; every other property is still Nothing, and
        ' the caller must add it to a context before it can be saved.
        Return newCompany
    End Function

    #End Region

End Class

#End Region
