' Defines an Entity Framework entity for one remittance header row: an integer key, a long run of
' optional text, decimal and date columns, and a collection of related RemitClaimHeader entities.
' Each scalar setter runs the same three steps: report the change, store the value through
' StructuralObject.SetValidValue, then report completion, so the object context's change tracker
' can record old and new values. Instances come either from CreateRemitHeader, which fills only
' the key, or from a context that materializes them. The claim headers live in the relationship
' manager rather than in a field. DataContract IsReference lets entities that point at each other
' serialize without endless recursion.
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="RemitsModel", Name:="RemitHeader"), Serializable(), DataContractAttribute(IsReference:=True)> _
Partial Public Class RemitHeader
    Inherits EntityObject
    #Region "Factory Method"
    ''' <summary>
    ''' Create a new RemitHeader object.
    ''' </summary>
    ''' <param name="headerKey">Initial value of the HeaderKey property.</param>
    Public Shared Function CreateRemitHeader(headerKey As Integer) As RemitHeader
        ' The new instance is not attached to any context here. Every scalar property starts as
        ' Nothing and the key starts at 0 until the next line assigns it. The caller fills in and
        ' persists the rest.
        Dim newHeader As New RemitHeader()
        ' Assigns through the property rather than the field, so the key setter's equality guard
        ' runs. For headerKey = 7 the value differs from the default 0, so change reporting fires.
        ' For headerKey = 0 the guard skips reporting and the field simply stays 0.
        newHeader.HeaderKey = headerKey
        Return newHeader
    End Function
    #End Region
    #Region "Primitive Properties"
    ''' <summary>
    ''' Header Code (PK)
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property HeaderKey As Integer
        Get
            ' Scalar getters read the backing field directly. No tracker call, loading or
            ' conversion happens on read.
            Return _HeaderKey
        End Get
        Set
            ' Only the key setter compares before reporting. The change tracker refuses edits to
            ' the key of an entity it already tracks as unchanged or modified. Without this guard,
            ' even assigning 42 over an existing 42 would be reported as a key change. With it,
            ' that assignment does nothing.
            If _HeaderKey <> value Then
                ' Must run before the field changes, so the tracker can still read the current
                ' value and keep it as the original.
                ReportPropertyChanging("HeaderKey")
                ' The Integer overload hands the value back as given. No range check is made, so
                ' zero and negative keys are stored like any other.
                _HeaderKey = StructuralObject.SetValidValue(value)
                ' Paired with the Changing call above. Listeners notified here see the field
                ' already holding the new key.
                ReportPropertyChanged("HeaderKey")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the entity key. It defaults to 0 on any instance built with New rather
    ''' than read from the store.
    ''' </summary>
    Private _HeaderKey As Integer
    ''' <summary>
    ''' BPR01 Transaction Handling Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TransCode_BPR01 As String
        Get
            Return _TransCode_BPR01
        End Get
        Set
            ' Unlike the key, this setter has no equality check. Every assignment is reported to
            ' the change tracker, including one that repeats the current value.
            ReportPropertyChanging("TransCode_BPR01")
            ' Passing True tells SetValidValue the column accepts nulls, so Nothing is stored as
            ' is; with False it would throw on Nothing. No length or content check is made, so
            ' empty and oversized strings pass through to the store.
            _TransCode_BPR01 = StructuralObject.SetValidValue(value, True)
            ' The name string must spell the property exactly. The tracker looks the member up by
            ' this text, so renaming the property without updating all three strings breaks change
            ' tracking.
            ReportPropertyChanged("TransCode_BPR01")
        End Set
    End Property
    Private _TransCode_BPR01 As String
    ''' <summary>
    ''' BPR02 Total Actual Provider Payment Amount
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ProvPmtAmt_BPR02 As Global.System.Nullable(Of Decimal)
        Get
            ' Returns Nothing when no amount has been set, which callers must handle before doing
            ' arithmetic on it.
            Return _ProvPmtAmt_BPR02
        End Get
        Set
            ReportPropertyChanging("ProvPmtAmt_BPR02")
            ' The Nullable(Of Decimal) overload keeps Nothing distinct from 0D, so a header with
            ' no amount is not treated as one with a zero payment.
            _ProvPmtAmt_BPR02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProvPmtAmt_BPR02")
        End Set
    End Property
    ''' <summary>
    ''' Decimal keeps base-ten amounts exact. For example, 0.1D + 0.2D equals exactly 0.3D, where
    ''' Double would give a slightly different value.
    ''' </summary>
    Private _ProvPmtAmt_BPR02 As Global.System.Nullable(Of Decimal)
    ''' <summary>
    ''' BPR03 Credit/Debit Flag Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property CrdDebitFlag_BPR03 As String
        Get
            Return _CrdDebitFlag_BPR03
        End Get
        Set
            ReportPropertyChanging("CrdDebitFlag_BPR03")
            ' Any string is kept as given, including empty text. The class enforces no set of
            ' allowed flag values, so interpretation rests entirely with the reading code.
            _CrdDebitFlag_BPR03 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CrdDebitFlag_BPR03")
        End Set
    End Property
    Private _CrdDebitFlag_BPR03 As String
    ''' <summary>
    ''' BPR04 Payment Method Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PmtMethodCode_BPR04 As String
        Get
            Return _PmtMethodCode_BPR04
        End Get
        Set
            ReportPropertyChanging("PmtMethodCode_BPR04")
            ' Like the flag above, this is free text. Nothing here checks it against the format
            ' code that follows or against any fixed list.
            _PmtMethodCode_BPR04 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PmtMethodCode_BPR04")
        End Set
    End Property
    Private _PmtMethodCode_BPR04 As String
    ''' <summary>
    ''' BPR05 Payment Format Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PmtFormatCode_BPR05 As String
        Get
            Return _PmtFormatCode_BPR05
        End Get
        Set
            ReportPropertyChanging("PmtFormatCode_BPR05")
            _PmtFormatCode_BPR05 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PmtFormatCode_BPR05")
        End Set
    End Property
    Private _PmtFormatCode_BPR05 As String
    ''' <summary>
    ''' BPR06 Sender DFI Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SenderDFIQual_BPR06 As String
        Get
            Return _SenderDFIQual_BPR06
        End Get
        Set
            ReportPropertyChanging("SenderDFIQual_BPR06")
            ' The qualifier and the identifier in SenderDFI_BPR07 are independent properties.
            ' Setting one neither clears nor checks the other, so they can disagree if callers set
            ' only one.
            _SenderDFIQual_BPR06 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SenderDFIQual_BPR06")
        End Set
    End Property
    Private _SenderDFIQual_BPR06 As String
    ''' <summary>
    ''' BPR07 Sender's DFI Identification Number
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SenderDFI_BPR07 As String
        Get
            Return _SenderDFI_BPR07
        End Get
        Set
            ReportPropertyChanging("SenderDFI_BPR07")
            ' No setter reads another field, so the qualifier and this value may be assigned in
            ' either order with the same result.
            _SenderDFI_BPR07 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SenderDFI_BPR07")
        End Set
    End Property
    Private _SenderDFI_BPR07 As String
    ''' <summary>
    ''' BPR08 Sender Account Number Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SenderAcctNumQual_BPR08 As String
        Get
            Return _SenderAcctNumQual_BPR08
        End Get
        Set
            ReportPropertyChanging("SenderAcctNumQual_BPR08")
            ' Same split as the DFI pair: the qualifier here and the account number below are
            ' stored and tracked separately.
            _SenderAcctNumQual_BPR08 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SenderAcctNumQual_BPR08")
        End Set
    End Property
    Private _SenderAcctNumQual_BPR08 As String
    ''' <summary>
    ''' BPR09 Sender Account Number
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property SenderAcctNum_BPR09 As String
        Get
            Return _SenderAcctNum_BPR09
        End Get
        Set
            ReportPropertyChanging("SenderAcctNum_BPR09")
            ' Account numbers are stored as strings, so leading zeros survive. For example,
            ' "000123" stays six characters instead of becoming 123.
            _SenderAcctNum_BPR09 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SenderAcctNum_BPR09")
        End Set
    End Property
    Private _SenderAcctNum_BPR09 As String
    ''' <summary>
    ''' BPR10 Payer Identifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerID_BPR10 As String
        Get
            Return _PayerID_BPR10
        End Get
        Set
            ReportPropertyChanging("PayerID_BPR10")
            ' Payer identifiers are held in two properties, this one and PayerID_TRN03 further
            ' down. Each is its own column, and nothing in the class keeps them equal.
            _PayerID_BPR10 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerID_BPR10")
        End Set
    End Property
    Private _PayerID_BPR10 As String
    ''' <summary>
    ''' BPR11 Supplemental Payer Identifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerIDSupp_BPR11 As String
        Get
            Return _PayerIDSupp_BPR11
        End Get
        Set
            ReportPropertyChanging("PayerIDSupp_BPR11")
            ' The supplemental identifier is optional. Nothing is stored as Nothing, not as an
            ' empty string.
            _PayerIDSupp_BPR11 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerIDSupp_BPR11")
        End Set
    End Property
    Private _PayerIDSupp_BPR11 As String
    ''' <summary>
    ''' BPR12 Receiver DFI Id Code Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RecevBankIDQual_BPR12 As String
        Get
            Return _RecevBankIDQual_BPR12
        End Get
        Set
            ReportPropertyChanging("RecevBankIDQual_BPR12")
            ' The receiver qualifier and receiver ID below form another qualifier/value pair with
            ' no cross-check between them.
            _RecevBankIDQual_BPR12 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RecevBankIDQual_BPR12")
        End Set
    End Property
    Private _RecevBankIDQual_BPR12 As String
    ''' <summary>
    ''' BPR13 Receiver DFI Identification - Tracking Only
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RecevBankID_BPR13 As String
        Get
            Return _RecevBankID_BPR13
        End Get
        Set
            ReportPropertyChanging("RecevBankID_BPR13")
            ' Stored and tracked like every other optional string. No masking or trimming is
            ' applied on the way in.
            _RecevBankID_BPR13 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RecevBankID_BPR13")
        End Set
    End Property
    Private _RecevBankID_BPR13 As String
    ''' <summary>
    ''' BPR14 Receiver Account Number Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RecevAcctQual_BPR14 As String
        Get
            Return _RecevAcctQual_BPR14
        End Get
        Set
            ReportPropertyChanging("RecevAcctQual_BPR14")
            ' Receiver account qualifier; it is paired by name with RecevAcctNum_BPR15 but set
            ' independently.
            _RecevAcctQual_BPR14 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RecevAcctQual_BPR14")
        End Set
    End Property
    Private _RecevAcctQual_BPR14 As String
    ''' <summary>
    ''' BPR15 Receiver Account Number - Tracking Only
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property RecevAcctNum_BPR15 As String
        Get
            Return _RecevAcctNum_BPR15
        End Get
        Set
            ReportPropertyChanging("RecevAcctNum_BPR15")
            ' As with the sender account, text storage keeps leading zeros and any separators
            ' exactly as supplied.
            _RecevAcctNum_BPR15 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RecevAcctNum_BPR15")
        End Set
    End Property
    Private _RecevAcctNum_BPR15 As String
    ''' <summary>
    ''' BPR16 Date
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PmtDate_BPR16 As Global.System.Nullable(Of Date)
        Get
            ' Returns Nothing when no payment date was set, rather than Date.MinValue.
            Return _PmtDate_BPR16
        End Get
        Set
            ReportPropertyChanging("PmtDate_BPR16")
            ' The Nullable(Of Date) overload accepts Nothing, so a missing date stays absent
            ' instead of defaulting to a sentinel date.
            _PmtDate_BPR16 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PmtDate_BPR16")
        End Set
    End Property
    Private _PmtDate_BPR16 As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' TRN02 Reference Identification
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PmtRefNum_TRN02 As String
        Get
            Return _PmtRefNum_TRN02
        End Get
        Set
            ReportPropertyChanging("PmtRefNum_TRN02")
            ' Reference number kept as text. This class enforces no uniqueness, so two headers can
            ' carry the same value unless the store or other code prevents it.
            _PmtRefNum_TRN02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PmtRefNum_TRN02")
        End Set
    End Property
    Private _PmtRefNum_TRN02 As String
    ''' <summary>
    ''' TRN03 Payer Identifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerID_TRN03 As String
        Get
            Return _PayerID_TRN03
        End Get
        Set
            ReportPropertyChanging("PayerID_TRN03")
            ' Second payer identifier column; see the BPR10 property. Values assigned here do not
            ' flow into that property or back.
            _PayerID_TRN03 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerID_TRN03")
        End Set
    End Property
    Private _PayerID_TRN03 As String
    ''' <summary>
    ''' TRN04 Payer Supplemental Identifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerIDSupp_TRN04 As String
        Get
            Return _PayerIDSupp_TRN04
        End Get
        Set
            ReportPropertyChanging("PayerIDSupp_TRN04")
            ' Optional supplemental value that accepts Nothing like its BPR11 counterpart.
            _PayerIDSupp_TRN04 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerIDSupp_TRN04")
        End Set
    End Property
    Private _PayerIDSupp_TRN04 As String
    ''' <summary>
    ''' REF02 Other Receiver ID 
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property OtherRecevID_REF02 As String
        Get
            Return _OtherRecevID_REF02
        End Get
        Set
            ReportPropertyChanging("OtherRecevID_REF02")
            ' This REF02 value sits outside the 1000A and 1000B groups. The later properties
            ' ending in REF02 are separate columns and are not linked to it.
            _OtherRecevID_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OtherRecevID_REF02")
        End Set
    End Property
    Private _OtherRecevID_REF02 As String
    ''' <summary>
    ''' DTM02 Production Date
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ProductionDate_DTM02 As Global.System.Nullable(Of Date)
        Get
            Return _ProductionDate_DTM02
        End Get
        Set
            ReportPropertyChanging("ProductionDate_DTM02")
            ' Production date is nullable and independent of PmtDate_BPR16. Neither setter
            ' compares or orders the two dates.
            _ProductionDate_DTM02 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProductionDate_DTM02")
        End Set
    End Property
    Private _ProductionDate_DTM02 As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerName_1000A_N102 As String
        Get
            ' The 1000A infix groups payer-side properties and 1000B groups payee-side ones. Both
            ' groups reuse element suffixes such as N401, so the infix is what separates
            ' PayerCity_1000A_N401 from PayeeCity_1000B_N401.
            Return _PayerName_1000A_N102
        End Get
        Set
            ReportPropertyChanging("PayerName_1000A_N102")
            _PayerName_1000A_N102 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerName_1000A_N102")
        End Set
    End Property
    Private _PayerName_1000A_N102 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerNationalID_1000A_N104 As String
        Get
            Return _PayerNationalID_1000A_N104
        End Get
        Set
            ReportPropertyChanging("PayerNationalID_1000A_N104")
            ' Identifier text is stored unchanged. Callers get back exactly the string they
            ' assigned, or Nothing.
            _PayerNationalID_1000A_N104 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerNationalID_1000A_N104")
        End Set
    End Property
    Private _PayerNationalID_1000A_N104 As String
    ''' <summary>
    ''' N3  Address Line 1
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerAdd1_1000A_N3011 As String
        Get
            Return _PayerAdd1_1000A_N3011
        End Get
        Set
            ReportPropertyChanging("PayerAdd1_1000A_N3011")
            ' Code and the model both reach this property by the exact name PayerAdd1_1000A_N3011.
            ' The string reported to the tracker must stay identical to it.
            _PayerAdd1_1000A_N3011 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerAdd1_1000A_N3011")
        End Set
    End Property
    Private _PayerAdd1_1000A_N3011 As String
    ''' <summary>
    ''' N3  Address Line 2
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerAdd2_1000A_N302 As String
        Get
            Return _PayerAdd2_1000A_N302
        End Get
        Set
            ReportPropertyChanging("PayerAdd2_1000A_N302")
            ' The second address line is commonly absent, and Nothing is accepted for it.
            _PayerAdd2_1000A_N302 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerAdd2_1000A_N302")
        End Set
    End Property
    Private _PayerAdd2_1000A_N302 As String
    ''' <summary>
    ''' N4  City Name
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerCity_1000A_N401 As String
        Get
            Return _PayerCity_1000A_N401
        End Get
        Set
            ReportPropertyChanging("PayerCity_1000A_N401")
            ' City, state and postal code are three separate nullable columns. Any subset may be
            ' filled.
            _PayerCity_1000A_N401 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerCity_1000A_N401")
        End Set
    End Property
    Private _PayerCity_1000A_N401 As String
    ''' <summary>
    ''' N4  State Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerState_1000A_N402 As String
        Get
            Return _PayerState_1000A_N402
        End Get
        Set
            ReportPropertyChanging("PayerState_1000A_N402")
            ' No format rule is applied, so a state value of any length or case is stored as
            ' given.
            _PayerState_1000A_N402 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerState_1000A_N402")
        End Set
    End Property
    Private _PayerState_1000A_N402 As String
    ''' <summary>
    ''' N4  Postal Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerZip_1000A_N403 As String
        Get
            Return _PayerZip_1000A_N403
        End Get
        Set
            ReportPropertyChanging("PayerZip_1000A_N403")
            ' Postal codes are text, so forms such as 01234 or 12345-6789 keep their leading zero
            ' and hyphen.
            _PayerZip_1000A_N403 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerZip_1000A_N403")
        End Set
    End Property
    Private _PayerZip_1000A_N403 As String
    ''' <summary>
    ''' REF01 Additional Identification Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerAddIDQual_1000A_REF01 As String
        Get
            Return _PayerAddIDQual_1000A_REF01
        End Get
        Set
            ReportPropertyChanging("PayerAddIDQual_1000A_REF01")
            ' Qualifier for the additional payer identifier stored in PayerAddID_1000A_REF02. The
            ' two are set and tracked separately.
            _PayerAddIDQual_1000A_REF01 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerAddIDQual_1000A_REF01")
        End Set
    End Property
    Private _PayerAddIDQual_1000A_REF01 As String
    ''' <summary>
    ''' REF02 Additional Identification
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerAddID_1000A_REF02 As String
        Get
            Return _PayerAddID_1000A_REF02
        End Get
        Set
            ReportPropertyChanging("PayerAddID_1000A_REF02")
            ' Holds the additional payer identifier whose kind is given by the qualifier property
            ' above.
            _PayerAddID_1000A_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerAddID_1000A_REF02")
        End Set
    End Property
    Private _PayerAddID_1000A_REF02 As String
    ''' <summary>
    ''' PER02 Name
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerBusName_1000A_PER02 As String
        Get
            Return _PayerBusName_1000A_PER02
        End Get
        Set
            ReportPropertyChanging("PayerBusName_1000A_PER02")
            ' Business and technical contacts each get their own name, qualifier and number, told
            ' apart by the Bus and Tech infix. Their summaries match, so the property name is the
            ' guide to which contact a value belongs to.
            _PayerBusName_1000A_PER02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerBusName_1000A_PER02")
        End Set
    End Property
    Private _PayerBusName_1000A_PER02 As String
    ''' <summary>
    ''' PER03 Communication Number Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerBusNumQual_1000A_PER03 As String
        Get
            Return _PayerBusNumQual_1000A_PER03
        End Get
        Set
            ReportPropertyChanging("PayerBusNumQual_1000A_PER03")
            ' Communication qualifier for the business contact; it describes
            ' PayerBusNum_1000A_PER04 but nothing enforces that link.
            _PayerBusNumQual_1000A_PER03 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerBusNumQual_1000A_PER03")
        End Set
    End Property
    Private _PayerBusNumQual_1000A_PER03 As String
    ''' <summary>
    ''' PER04 Communication Number
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerBusNum_1000A_PER04 As String
        Get
            Return _PayerBusNum_1000A_PER04
        End Get
        Set
            ReportPropertyChanging("PayerBusNum_1000A_PER04")
            ' Numbers are strings, so punctuation and extensions are kept exactly as supplied.
            _PayerBusNum_1000A_PER04 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerBusNum_1000A_PER04")
        End Set
    End Property
    Private _PayerBusNum_1000A_PER04 As String
    ''' <summary>
    ''' PER02 Name
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerTechName_1000A_PER02 As String
        Get
            Return _PayerTechName_1000A_PER02
        End Get
        Set
            ReportPropertyChanging("PayerTechName_1000A_PER02")
            ' Technical contact name, separate from the business contact name above even though
            ' both map a PER02 element.
            _PayerTechName_1000A_PER02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerTechName_1000A_PER02")
        End Set
    End Property
    Private _PayerTechName_1000A_PER02 As String
    ''' <summary>
    ''' PER03 Communication Number Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerTechNumQual_1000A_PER03 As String
        Get
            Return _PayerTechNumQual_1000A_PER03
        End Get
        Set
            ReportPropertyChanging("PayerTechNumQual_1000A_PER03")
            ' Qualifier for the technical contact number that follows; stored independently of it.
            _PayerTechNumQual_1000A_PER03 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerTechNumQual_1000A_PER03")
        End Set
    End Property
    Private _PayerTechNumQual_1000A_PER03 As String
    ''' <summary>
    ''' PER04 Communication Number
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerTechNum_1000A_PER04 As String
        Get
            Return _PayerTechNum_1000A_PER04
        End Get
        Set
            ReportPropertyChanging("PayerTechNum_1000A_PER04")
            ' Technical contact number, tracked separately from the business number so either can
            ' change alone.
            _PayerTechNum_1000A_PER04 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerTechNum_1000A_PER04")
        End Set
    End Property
    Private _PayerTechNum_1000A_PER04 As String
    ''' <summary>
    ''' PER04 Communication Number
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayerWebsiteURL_1000A_PER04 As String
        Get
            Return _PayerWebsiteURL_1000A_PER04
        End Get
        Set
            ReportPropertyChanging("PayerWebsiteURL_1000A_PER04")
            ' Plain text with no URI parsing, so malformed or relative addresses are stored as
            ' given.
            _PayerWebsiteURL_1000A_PER04 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayerWebsiteURL_1000A_PER04")
        End Set
    End Property
    Private _PayerWebsiteURL_1000A_PER04 As String
    ''' <summary>
    ''' N102 Name
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeName_1000B_N1021 As String
        Get
            Return _PayeeName_1000B_N1021
        End Get
        Set
            ReportPropertyChanging("PayeeName_1000B_N1021")
            ' First payee-side property. The 1000B fields below mirror the payer block's structure
            ' but are distinct columns.
            _PayeeName_1000B_N1021 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeName_1000B_N1021")
        End Set
    End Property
    Private _PayeeName_1000B_N1021 As String
    ''' <summary>
    ''' N103 Identification Code Qualifier
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeIDQual_1000B_N103 As String
        Get
            Return _PayeeIDQual_1000B_N103
        End Get
        Set
            ReportPropertyChanging("PayeeIDQual_1000B_N103")
            ' Payee identification qualifier, paired with PayeeID_1000B_N104 by name only.
            _PayeeIDQual_1000B_N103 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeIDQual_1000B_N103")
        End Set
    End Property
    Private _PayeeIDQual_1000B_N103 As String
    ''' <summary>
    ''' N104 Identification Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeID_1000B_N104 As String
        Get
            Return _PayeeID_1000B_N104
        End Get
        Set
            ReportPropertyChanging("PayeeID_1000B_N104")
            ' Payee identifier, stored without any check against the qualifier above.
            _PayeeID_1000B_N104 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeID_1000B_N104")
        End Set
    End Property
    Private _PayeeID_1000B_N104 As String
    ''' <summary>
    ''' N3 Address Line 1
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeAdd1_1000B_N301 As String
        Get
            Return _PayeeAdd1_1000B_N301
        End Get
        Set
            ReportPropertyChanging("PayeeAdd1_1000B_N301")
            ' Payee address line one. Unlike the payer's line-one property, its name ends in N301.
            _PayeeAdd1_1000B_N301 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeAdd1_1000B_N301")
        End Set
    End Property
    Private _PayeeAdd1_1000B_N301 As String
    ''' <summary>
    ''' N3 Address Line 2
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeAdd2_1000B_N302 As String
        Get
            Return _PayeeAdd2_1000B_N302
        End Get
        Set
            ReportPropertyChanging("PayeeAdd2_1000B_N302")
            ' Optional second address line, accepting Nothing.
            _PayeeAdd2_1000B_N302 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeAdd2_1000B_N302")
        End Set
    End Property
    Private _PayeeAdd2_1000B_N302 As String
    ''' <summary>
    ''' N4 City Name
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeCity_1000B_N401 As String
        Get
            Return _PayeeCity_1000B_N401
        End Get
        Set
            ReportPropertyChanging("PayeeCity_1000B_N401")
            ' Payee city, independent of the payer city despite the shared N401 suffix.
            _PayeeCity_1000B_N401 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeCity_1000B_N401")
        End Set
    End Property
    Private _PayeeCity_1000B_N401 As String
    ''' <summary>
    ''' N4 State Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeState_1000B_N402 As String
        Get
            Return _PayeeState_1000B_N402
        End Get
        Set
            ReportPropertyChanging("PayeeState_1000B_N402")
            ' Payee state code, stored as given with no validation.
            _PayeeState_1000B_N402 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeState_1000B_N402")
        End Set
    End Property
    Private _PayeeState_1000B_N402 As String
    ''' <summary>
    ''' N4 Postal Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeZip_1000B_N403 As String
        Get
            Return _PayeeZip_1000B_N403
        End Get
        Set
            ReportPropertyChanging("PayeeZip_1000B_N403")
            ' Payee postal code as text, so leading zeros and ZIP+4 hyphens survive.
            _PayeeZip_1000B_N403 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeZip_1000B_N403")
        End Set
    End Property
    Private _PayeeZip_1000B_N403 As String
    ''' <summary>
    ''' REF02 Additional Identification
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PayeeAddID_1000B_REF02 As String
        Get
            Return _PayeeAddID_1000B_REF02
        End Get
        Set
            ReportPropertyChanging("PayeeAddID_1000B_REF02")
            ' Generic payee additional identifier. The three properties after it also end in REF02
            ' but each holds its own column.
            _PayeeAddID_1000B_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PayeeAddID_1000B_REF02")
        End Set
    End Property
    Private _PayeeAddID_1000B_REF02 As String
    ''' <summary>
    ''' REF LU (Line of Business)
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StateLic_1000B_REF02 As String
        Get
            Return _StateLic_1000B_REF02
        End Get
        Set
            ReportPropertyChanging("StateLic_1000B_REF02")
            ' Which of these REF02-suffixed payee columns a value lands in depends entirely on the
            ' code that fills them. This class routes nothing.
            _StateLic_1000B_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StateLic_1000B_REF02")
        End Set
    End Property
    Private _StateLic_1000B_REF02 As String
    ''' <summary>
    ''' REF PRN (Pharmacy ID)
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property PharmNum_1000B_REF02 As String
        Get
            Return _PharmNum_1000B_REF02
        End Get
        Set
            ReportPropertyChanging("PharmNum_1000B_REF02")
            ' Another REF02-suffixed payee column, set and tracked on its own.
            _PharmNum_1000B_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PharmNum_1000B_REF02")
        End Set
    End Property
    Private _PharmNum_1000B_REF02 As String
    ''' <summary>
    ''' REF EI (Tax ID)
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FedTaxID_1000B_REF02 As String
        Get
            Return _FedTaxID_1000B_REF02
        End Get
        Set
            ReportPropertyChanging("FedTaxID_1000B_REF02")
            ' Tax identifier kept as a string, so hyphens and leading zeros stay as supplied.
            _FedTaxID_1000B_REF02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FedTaxID_1000B_REF02")
        End Set
    End Property
    Private _FedTaxID_1000B_REF02 As String
    ''' <summary>
    ''' RDM01 Reports Transmission Code
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DeliveryMethod_1000B_RDM01 As String
        Get
            Return _DeliveryMethod_1000B_RDM01
        End Get
        Set
            ReportPropertyChanging("DeliveryMethod_1000B_RDM01")
            ' Delivery method code, free text and unchecked; it decides nothing inside this class.
            _DeliveryMethod_1000B_RDM01 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DeliveryMethod_1000B_RDM01")
        End Set
    End Property
    Private _DeliveryMethod_1000B_RDM01 As String
    ''' <summary>
    ''' RDM02 Name
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DeliveryName_1000B_RDM02 As String
        Get
            Return _DeliveryName_1000B_RDM02
        End Get
        Set
            ReportPropertyChanging("DeliveryName_1000B_RDM02")
            ' Delivery name, optional like the method and contact number around it.
            _DeliveryName_1000B_RDM02 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DeliveryName_1000B_RDM02")
        End Set
    End Property
    Private _DeliveryName_1000B_RDM02 As String
    ''' <summary>
    ''' RDM03 Communication Number
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DeliveryContactNum_1000B_RDM03 As String
        Get
            Return _DeliveryContactNum_1000B_RDM03
        End Get
        Set
            ReportPropertyChanging("DeliveryContactNum_1000B_RDM03")
            ' Contact number for delivery, independent of the payer PER04 numbers above.
            _DeliveryContactNum_1000B_RDM03 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DeliveryContactNum_1000B_RDM03")
        End Set
    End Property
    Private _DeliveryContactNum_1000B_RDM03 As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property AddDate As Global.System.Nullable(Of Date)
        Get
            ' Nothing in this class sets AddDate. A new instance leaves it Nothing until other
            ' code or the store supplies a value.
            Return _AddDate
        End Get
        Set
            ReportPropertyChanging("AddDate")
            ' Every assignment is reported, so setting AddDate after loading marks the entity
            ' changed even if the date is the same.
            _AddDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AddDate")
        End Set
    End Property
    Private _AddDate As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TransSetControlNum As String
        Get
            Return _TransSetControlNum
        End Get
        Set
            ReportPropertyChanging("TransSetControlNum")
            ' Like every column except the key, this is nullable in the model (IsNullable:=True).
            ' As far as this class is concerned, a header can be saved without it.
            _TransSetControlNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TransSetControlNum")
        End Set
    End Property
    Private _TransSetControlNum As String
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property InterchangeControlNum As String
        Get
            Return _InterchangeControlNum
        End Get
        Set
            ReportPropertyChanging("InterchangeControlNum")
            ' Kept as text, so fixed-width values such as 000000123 keep their leading zeros.
            _InterchangeControlNum = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("InterchangeControlNum")
        End Set
    End Property
    Private _InterchangeControlNum As String
    #End Region
    #Region "Navigation Properties"
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("RemitsModel", "RemitHeaderRemitClaimHeader", "RemitClaimHeader")> _
    Public Property RemitClaimHeaders As EntityCollection(Of RemitClaimHeader)
        Get
            ' The collection is held by the relationship manager, not a field. The first read
            ' creates an empty collection bound to this entity, and later reads return that same
            ' instance. The relationship and role names must match the RemitsModel metadata
            ' exactly, or the call fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RemitClaimHeader)("RemitsModel.RemitHeaderRemitClaimHeader", "RemitClaimHeader")
        End Get
        Set
            ' Nothing is ignored, so assigning Nothing leaves the current collection in place
            ' rather than clearing it.
            If value IsNot Nothing Then
                ' Hands a collection built elsewhere, such as one produced when the DataMember is
                ' deserialized, to the relationship manager so it becomes this entity's
                ' RemitClaimHeaders end.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RemitClaimHeader)("RemitsModel.RemitHeaderRemitClaimHeader", "RemitClaimHeader", value)
            End If
        End Set
    End Property
    #End Region
End Class
