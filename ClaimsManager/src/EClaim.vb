' Builds an X12 837 claim file from database rows and saves it to disk. Print reads each
' interchange whose key matches ClaimRootID, then walks its functional groups, headers, billing
' providers, subscribers and dependents. For each level it writes the matching segments through
' one reused segment variable. Claim-level segments are handed to ProcessClaimLoop for every
' subscriber and dependent claim detail. The document is created in forward-write mode, so
' segments have to be created in output order. That is why the loop nesting follows the file
' layout.
Imports Edidev.FrameworkEDI
Imports TorteDex
Imports System.Linq.Expressions
Imports System.Linq


Partial Public Class EClaim
    Inherits Claim
    ''' <summary>
    ''' Holds the document being built; each interchange replaces it with a new instance, and Print
    ''' saves whichever document it holds when the loop ends.
    ''' </summary>
    Private WithEvents oEdiDoc As ediDocument
    ''' <summary>
    ''' Output path; when Nothing, Print makes a timestamped name in the application's base
    ''' directory instead.
    ''' </summary>
    Public FilePath As String
    ''' <summary>
    ''' Set from each interchange's ISA13 control number, so after Print it holds the value of the
    ''' last interchange processed.
    ''' </summary>
    Public ClaimRefNumb As String
    ''' <summary>
    ''' Set from each header's key as its transaction set starts, so after Print it holds the key of
    ''' the last header written.
    ''' </summary>
    Public AckRefNumb As String
    Public isSecondary As Boolean

    ''' <summary>
    ''' Opens the data context, builds the full 837 tree for the interchanges matching ClaimRootID
    ''' and saves it. Every navigation collection is read inside the Using block, while the context
    ''' is still open.
    ''' </summary>
    Public Overrides Sub Print()

        Using m_DBContext As New ElectronicClaimEntities(GetElecClaimEntityConnection)

        Dim strPath As String = AppDomain.CurrentDomain.BaseDirectory
        Dim stringArray() As String
        Dim iLoop As Integer
        Dim strEDIFile As String

        isSecondary = True

        ' The query filters on ClaimRootID, so normally only the interchanges belonging to this
        ' claim root are written.
        Dim ClaimsQuery = From c In m_DBContext.Interchanges _
                            Where c.Interkey = ClaimRootID _
                            Select c

        For Each curInterchange As TorteDex.Interchange In ClaimsQuery
            strPath = AppDomain.CurrentDomain.BaseDirectory
            ' The schema file is looked up next to the executable, and its version matches the
            ' version string passed to CreateInterchange, CreateGroup and GS08.
            Dim strSchemaFilename As String = strPath & "837_005010X222A1.SEF"

            ' The default name is twelve digits (two-digit year, month, day, hour, minute, second)
            ' plus ".837", placed in the base directory.
            If FilePath Is Nothing Then
                strEDIFile = strPath & Now.ToString("yyMMddHHmmss") & ".837"
            Else
                strEDIFile = FilePath
            End If

            ' A new document is created for each interchange, so anything built for an earlier
            ' interchange is no longer referenced by oEdiDoc.
            ediDocument.Set(oEdiDoc, New ediDocument())
            ' Forward-write means segments are appended in creation order, so the order of the
            ' CreateDataSegment calls below is the order in the file.
            oEdiDoc.CursorType = DocumentCursorTypeConstants.Cursor_ForwardWrite
            Dim schemas As ediSchemas = oEdiDoc.GetSchemas()
            schemas.EnableStandardReference = False
            ' The imported SEF schema is what the segment paths such as "HL\NM1(2)\N3" are
            ' resolved against.
            Dim schema As ediSchema = oEdiDoc.ImportSchema(strSchemaFilename, SchemaTypeIDConstants.Schema_Standard_Exchange_Format)

            ' A True flag gives the bare "~" terminator, while False appends CR LF so each segment
            ' ends its own line.
            If bUseCarriageReturn = True Then
                oEdiDoc.SegmentTerminator = "~"
            Else : oEdiDoc.SegmentTerminator = "~" & vbCr & vbLf
            End If
            ' These delimiters must agree with the ISA values set below: ISA16 is ":" like
            ' CompositeTerminator, and ISA11 "^" is the repetition separator.
            oEdiDoc.ElementTerminator = "*"
            oEdiDoc.CompositeTerminator = ":"
            oEdiDoc.ReleaseIndicator = "\"


            Dim ediInt As ediInterchange
            ediInterchange.Set(ediInt, oEdiDoc.CreateInterchange("X", "005010X222A1"))

            Dim segISA As ediDataSegment
            ediDataSegment.Set(segISA, ediInt.GetDataSegmentHeader())

            ' ISA qualifiers, IDs, control number and acknowledgment and usage flags come straight
            ' from the interchange row, with no padding or validation here.
            segISA.DataElementValue(1) = curInterchange.AuthQlfr
            segISA.DataElementValue(2) = curInterchange.AuthInfo
            segISA.DataElementValue(3) = curInterchange.SecurQlfr
            segISA.DataElementValue(4) = curInterchange.SecurInfo
            segISA.DataElementValue(5) = curInterchange.SenderQlfr
            segISA.DataElementValue(6) = curInterchange.SenderID
            segISA.DataElementValue(7) = curInterchange.ReceiverQlfr
            segISA.DataElementValue(8) = curInterchange.ReceiverID
            ' ISA09 and ISA10 use the current clock (yyMMdd and HHmm), not any stored date, so two
            ' runs of the same data differ in these fields.
            segISA.DataElementValue(9) = Now.ToString("yyMMdd")
            segISA.DataElementValue(10) = Now.ToString("HHmm")
            segISA.DataElementValue(11) = "^"
            ' "00501" is the X12 interchange control version that goes with the 005010
            ' implementation guide used throughout.
            segISA.DataElementValue(12) = "00501"
            segISA.DataElementValue(13) = curInterchange.ControlNo
            segISA.DataElementValue(14) = curInterchange.AckReq
            segISA.DataElementValue(15) = curInterchange.UsageInd
            segISA.DataElementValue(16) = ":"
            ClaimRefNumb = curInterchange.ControlNo

            Dim segGS As ediDataSegment

            ' Each FuncGroup row becomes one GS/GE group inside the current interchange.
            For Each curGroup As TorteDex.FuncGroup In curInterchange.FuncGroups
                Dim ediGRP As ediGroup
                ediGroup.Set(ediGRP, ediInt.CreateGroup("005010X222A1"))

                ' segGS is reused as a scratch handle for every segment below; each Set points it
                ' at the newly created segment before its elements are filled.
                ediDataSegment.Set(segGS, ediGRP.GetDataSegmentHeader())

                segGS.DataElementValue(1) = curGroup.FuncID
                segGS.DataElementValue(2) = curGroup.SenderCode
                segGS.DataElementValue(3) = curGroup.ReceiverCode
                ' GS04 uses a four-digit year while ISA09 uses two, following the X12 layouts for
                ' those elements.
                segGS.DataElementValue(4) = Now.ToString("yyyyMMdd")
                segGS.DataElementValue(5) = Now.ToString("HHmm")
                segGS.DataElementValue(6) = curGroup.ControlNo
                segGS.DataElementValue(7) = "X"
                segGS.DataElementValue(8) = "005010X222A1"

                For Each curHeader As Header In curGroup.Headers
                    ' The hierarchical level counter restarts at zero for each transaction set, so
                    ' HL numbers are unique only within one ST/SE.
                    Dim SubscriberLevelCntr As Integer = 0
                    AckRefNumb = curHeader.Headerkey.ToString
                    Dim ediTRXHDR As ediTransactionSet
                    ediTransactionSet.Set(ediTRXHDR, ediGRP.CreateTransactionSet("837"))
                    ' segGS now points to the ST header of the new transaction set; ST01 "837"
                    ' came from CreateTransactionSet.
                    ediDataSegment.Set(segGS, ediTRXHDR.GetDataSegmentHeader())
                    ' The custom format pads a numeric key to at least four digits, for example 7
                    ' becomes "0007", while 123456 stays "123456".
                    segGS.DataElementValue(2) = String.Format("{0:#####0000}", curHeader.Headerkey)
                    segGS.DataElementValue(3) = "005010X222A1"

                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("BHT"))
                    ' BHT01 "0019" and BHT06 "CH" are standard 837 codes. BHT03 repeats the header
                    ' key, unpadded, as the batch reference.
                    segGS.DataElementValue(1) = "0019"
                    segGS.DataElementValue(2) = "00"
                    segGS.DataElementValue(3) = curHeader.Headerkey
                    segGS.DataElementValue(4) = Now.ToString("yyyyMMdd")
                    segGS.DataElementValue(5) = Now.ToString("HHmm")
                    segGS.DataElementValue(6) = "CH"

                    ' Submitter name under loop NM1(1): entity "41", non-person "2", and "46" as
                    ' the ID qualifier for SubmitterCode.
                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("NM1(1)\NM1"))
                    segGS.DataElementValue(1) = "41"
                    segGS.DataElementValue(2) = "2"
                    segGS.DataElementValue(3) = curHeader.SubmitterCompanyName
                    segGS.DataElementValue(8) = "46"
                    segGS.DataElementValue(9) = curHeader.SubmitterCode

                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("NM1(1)\PER"))
                    segGS.DataElementValue(1) = "IC"
                    segGS.DataElementValue(2) = curHeader.SubmitterContactName
                    segGS.DataElementValue(3) = curHeader.SubmitterContactQual
                    segGS.DataElementValue(4) = curHeader.SubmitterContactNumber
                    ' The extension pair PER05/PER06 is written only when an extension exists, so
                    ' no empty "EX" qualifier appears.
                    If Not curHeader.SubmitterContactExt Is Nothing Then
                        segGS.DataElementValue(5) = "EX"
                        segGS.DataElementValue(6) = curHeader.SubmitterContactExt
                    End If

                    ' Receiver name under loop NM1(2), built the same way as the submitter but
                    ' with entity code "40".
                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("NM1(2)\NM1"))
                    segGS.DataElementValue(1) = "40"
                    segGS.DataElementValue(2) = "2"
                    segGS.DataElementValue(3) = curHeader.ReceiverCompanyName
                    segGS.DataElementValue(8) = "46"
                    segGS.DataElementValue(9) = curHeader.ReceiverCode
                    For Each curBilling As BillingInfo In curHeader.BillingInfoes
                        SubscriberLevelCntr = SubscriberLevelCntr + 1
                        ' The billing HL number is kept so each subscriber HL under it can name it
                        ' as parent. The counter is not reset per billing row, so numbers keep
                        ' rising across billers in one header.
                        Dim BillingParentLevelCntr As Integer = SubscriberLevelCntr

                        ' Billing provider HL: no parent (HL02 left empty), level code "20", and
                        ' child flag "1" because subscriber levels follow.
                        ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\HL"))
                        segGS.DataElementValue(1) = SubscriberLevelCntr.ToString
                        segGS.DataElementValue(3) = "20"
                        segGS.DataElementValue(4) = "1"

                        ' The PRV taxonomy segment is optional and written only when a taxonomy
                        ' code is present.
                        If Not curBilling.BillTaxonomy Is Nothing Then
                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\PRV"))
                            segGS.DataElementValue(1) = "BI"
                            segGS.DataElementValue(2) = "PXC"
                            segGS.DataElementValue(3) = curBilling.BillTaxonomy
                        End If

                        ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\NM1"))
                        segGS.DataElementValue(1) = "85"
                        ' A qualifier of "2" writes an organization name; any other value,
                        ' including Nothing, is treated as a person and writes last and first
                        ' names.
                        If curBilling.BillQlfr = "2" Then
                            segGS.DataElementValue(2) = "2"
                            segGS.DataElementValue(3) = curBilling.BillCompanyName
                        Else
                            segGS.DataElementValue(2) = "1"
                            segGS.DataElementValue(3) = curBilling.BillProvLastName
                            segGS.DataElementValue(4) = curBilling.BillProvFirstName
                        End If
                        ' NM108 "XX" marks NM109 as the billing provider's NPI.
                        segGS.DataElementValue(8) = "XX"
                        segGS.DataElementValue(9) = curBilling.BillNPI

                        ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\N3"))
                        segGS.DataElementValue(1) = curBilling.BillAddress1
                        segGS.DataElementValue(2) = curBilling.BillAddress2

                        ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\N4"))
                        segGS.DataElementValue(1) = curBilling.BillCity
                        segGS.DataElementValue(2) = curBilling.BillState
                        segGS.DataElementValue(3) = curBilling.BillZip

                        ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\REF"))
                        segGS.DataElementValue(1) = curBilling.BillTaxIDType
                        segGS.DataElementValue(2) = curBilling.BillTaxID

                        ' The pay-to address loop is written only when PayToAddress1 is set. The
                        ' same path HL\NM1(2) is used later for the payer under a subscriber HL.
                        If Not curBilling.PayToAddress1 Is Nothing Then
                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\NM1"))
                            segGS.DataElementValue(1) = "87"
                            segGS.DataElementValue(2) = "2"

                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\N3"))
                            segGS.DataElementValue(1) = curBilling.PayToAddress1
                            segGS.DataElementValue(2) = curBilling.PayToAddress2

                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\N4"))
                            segGS.DataElementValue(1) = curBilling.PayToCity
                            segGS.DataElementValue(2) = curBilling.PayToState
                            segGS.DataElementValue(3) = curBilling.PayToZip
                        End If

                        ' Each subscriber gets the next HL number. Example: one biller with two
                        ' subscribers, the first having one dependent, gives biller 1, subscriber
                        ' 2 (parent 1), dependent 3 (parent 2), subscriber 4 (parent 1).
                        For Each curSubciber As SubscriberInfo In curBilling.SubscriberInfoes

                            SubscriberLevelCntr = SubscriberLevelCntr + 1

                            ' Saved so the dependent HLs created below can name this subscriber
                            ' level as their parent.
                            Dim SubscriberParentLevelCntr As Integer = SubscriberLevelCntr
                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\HL"))
                            segGS.DataElementValue(1) = SubscriberLevelCntr.ToString
                            segGS.DataElementValue(2) = BillingParentLevelCntr.ToString
                            segGS.DataElementValue(3) = "22"
                            ' A Nothing relationship becomes an empty string, so the comparisons
                            ' with "18" below simply fail instead of comparing against Nothing.
                            Dim strPatRelToSub As String = IIf(IsNothing(curSubciber.PatRelToSubscriber), "", curSubciber.PatRelToSubscriber)

                            ' Relationship "18" means the patient is the subscriber, so HL04 is
                            ' "0" (no child level); otherwise "1" announces dependent levels.
                            If strPatRelToSub = "18" Then
                                segGS.DataElementValue(4) = "0"
                            Else
                                segGS.DataElementValue(4) = "1"
                            End If

                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\SBR"))
                            segGS.DataElementValue(1) = curSubciber.PolType
                            ' SBR02 is filled only when the patient is the subscriber; for any
                            ' other relationship it stays empty and the PAT segment carries the
                            ' relationship.
                            If strPatRelToSub = "18" Then
                                segGS.DataElementValue(2) = "18"
                            End If
                            segGS.DataElementValue(3) = curSubciber.PolGroupNo
                            ' The group name goes into SBR04 only when there is a name and no
                            ' group number. Because And is used, both tests are always evaluated.
                            If Not curSubciber.PolGroupName Is Nothing And curSubciber.PolGroupNo Is Nothing Then
                                segGS.DataElementValue(4) = curSubciber.PolGroupName
                            End If

                            If Not curSubciber.PolMedicareTypeCode Is Nothing Then
                                segGS.DataElementValue(5) = curSubciber.PolMedicareTypeCode
                            End If


                            segGS.DataElementValue(9) = curSubciber.PolClaimFilingInd

                            ' Subscriber name: "IL" entity, person "1", NM106 left empty, and "MI"
                            ' marking NM109 as the member ID.
                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\NM1"))
                            segGS.DataElementValue(1) = "IL"
                            segGS.DataElementValue(2) = "1"
                            segGS.DataElementValue(3) = curSubciber.SubLastName
                            segGS.DataElementValue(4) = curSubciber.SubFirstName
                            segGS.DataElementValue(5) = curSubciber.SubMiddle
                            segGS.DataElementValue(7) = curSubciber.SubSuffix
                            segGS.DataElementValue(8) = "MI"
                            segGS.DataElementValue(9) = curSubciber.PolMemberID

                            ' Subscriber address and demographics are written only when the
                            ' subscriber is the patient; otherwise they appear under the dependent
                            ' level.
                            If strPatRelToSub = "18" Then
                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\N3"))
                                segGS.DataElementValue(1) = curSubciber.SubAddress1
                                segGS.DataElementValue(2) = curSubciber.SubAddress2

                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\N4"))
                                segGS.DataElementValue(1) = curSubciber.SubCity
                                segGS.DataElementValue(2) = curSubciber.SubState
                                segGS.DataElementValue(3) = curSubciber.SubZip

                                ' DMG is skipped entirely when there is no date of birth, so the
                                ' gender is also omitted in that case.
                                If curSubciber.SubDOB.HasValue Then
                                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\DMG"))
                                    segGS.DataElementValue(1) = "D8"
                                    segGS.DataElementValue(2) = curSubciber.SubDOB.Value.ToString("yyyyMMdd")
                                    segGS.DataElementValue(3) = curSubciber.SubGender
                                End If

                            End If

                            ' The secondary ID is written only for the "SY" type, always into
                            ' repetition REF(1).
                            If curSubciber.PolSecIDType = "SY" Then 'ssn
                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\REF(1)"))
                                segGS.DataElementValue(1) = "SY"
                                segGS.DataElementValue(2) = curSubciber.PolSecID
                            End If

                            ' The "Y4" claim number goes into REF(2) here only for self-patients;
                            ' for dependents it is written under each dependent level instead.
                            If strPatRelToSub = "18" Then
                                If Not curSubciber.PropCasClaimNum Is Nothing Then
                                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\REF(2)"))
                                    segGS.DataElementValue(1) = "Y4"
                                    segGS.DataElementValue(2) = curSubciber.PropCasClaimNum
                                End If
                            End If


                            ' Numbers the payer loop REF repetitions, and is shared by both ID
                            ' lists below so their entries get consecutive repetition numbers.
                            Dim AdditionalIDCtr As Integer = 0
                            ' Payer name under the subscriber: "PR" entity, non-person "2", and
                            ' "PI" marking NM109 as the payer ID.
                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\NM1"))
                            segGS.DataElementValue(1) = "PR"
                            segGS.DataElementValue(2) = "2"
                            segGS.DataElementValue(3) = curSubciber.PayerName
                            segGS.DataElementValue(8) = "PI"
                            segGS.DataElementValue(9) = curSubciber.NationalPayerID

                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\N3"))
                            segGS.DataElementValue(1) = curSubciber.PayerAddr1
                            segGS.DataElementValue(2) = curSubciber.PayerAddr2

                            ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\N4"))
                            segGS.DataElementValue(1) = curSubciber.PayerCity
                            segGS.DataElementValue(2) = curSubciber.PayerState
                            segGS.DataElementValue(3) = curSubciber.PayerZip

                            If Not curSubciber.PayerSecIDValues Is Nothing Then
                                ' The value is read as "qualifier,value" pairs separated by "|".
                                ' For example, "G2,123|LU,AB" gives REF(1) G2/123 and REF(2)
                                ' LU/AB. An entry without a comma is skipped; this includes the
                                ' single empty entry that an empty string produces.
                                stringArray = Split(curSubciber.PayerSecIDValues, "|")
                                For Each sid As String In stringArray
                                    ' Any text after a second comma is ignored: "G2,123,X" writes
                                    ' G2 and 123.
                                    Dim secIDValues() As String = Split(sid, ",")
                                    If secIDValues.Length < 2 Then Continue For
                                    AdditionalIDCtr = AdditionalIDCtr + 1
                                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\REF(" & AdditionalIDCtr & ")"))
                                    segGS.DataElementValue(1) = secIDValues(0)
                                    segGS.DataElementValue(2) = secIDValues(1)

                                Next

                            End If


                            ' Parsed exactly like the payer IDs, but numbering continues from
                            ' AdditionalIDCtr. Two payer entries followed by one billing-provider
                            ' entry give REF(1), REF(2), REF(3) in the same payer loop.
                            If Not curSubciber.BillProvSecIDValues Is Nothing Then
                                stringArray = Split(curSubciber.BillProvSecIDValues, "|")
                                For Each sid As String In stringArray
                                    Dim secIDValues() As String = Split(sid, ",")
                                    If secIDValues.Length < 2 Then Continue For
                                    AdditionalIDCtr = AdditionalIDCtr + 1
                                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1(2)\REF(" & AdditionalIDCtr & ")"))
                                    segGS.DataElementValue(1) = secIDValues(0)
                                    segGS.DataElementValue(2) = secIDValues(1)

                                Next

                            End If


                            ' Each dependent gets the next HL number after the subscriber and any
                            ' earlier dependents, with the subscriber's saved level as parent.
                            For Each curDependent As DependentInfo In curSubciber.DependentInfoes
                                SubscriberLevelCntr = SubscriberLevelCntr + 1
                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\HL"))
                                segGS.DataElementValue(1) = SubscriberLevelCntr.ToString
                                segGS.DataElementValue(2) = SubscriberParentLevelCntr.ToString
                                segGS.DataElementValue(3) = "23"
                                ' Level code "23" marks a patient level, and child flag "0"
                                ' because nothing nests below it.
                                segGS.DataElementValue(4) = "0"
                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\PAT"))
                                ' PAT01 takes the dependent's own relationship code, not the
                                ' subscriber's value tested above.
                                segGS.DataElementValue(1) = curDependent.PatRelToSubscriber

                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\NM1"))
                                segGS.DataElementValue(1) = "QC"
                                segGS.DataElementValue(2) = "1"
                                segGS.DataElementValue(3) = curDependent.DepLastName
                                segGS.DataElementValue(4) = curDependent.DepFirstName
                                segGS.DataElementValue(5) = curDependent.DepMiddle

                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\N3"))
                                segGS.DataElementValue(1) = curDependent.DepAddress1
                                segGS.DataElementValue(2) = curDependent.DepAddress2

                                ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\N4"))
                                segGS.DataElementValue(1) = curDependent.DepCity
                                segGS.DataElementValue(2) = curDependent.DepState
                                segGS.DataElementValue(3) = curDependent.DepZip
                                If curDependent.DepDOB.HasValue Then
                                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\DMG"))
                                    segGS.DataElementValue(1) = "D8"
                                    segGS.DataElementValue(2) = curDependent.DepDOB.Value.ToString("yyyyMMdd")
                                    segGS.DataElementValue(3) = curDependent.DepGender
                                End If

                                ' The claim number comes from the subscriber row, so every
                                ' dependent of that subscriber repeats the same Y4 reference.
                                If Not curSubciber.PropCasClaimNum Is Nothing Then
                                    ediDataSegment.Set(segGS, ediTRXHDR.CreateDataSegment("HL\NM1\REF(2)"))
                                    segGS.DataElementValue(1) = "Y4"
                                    segGS.DataElementValue(2) = curSubciber.PropCasClaimNum
                                End If

                                For Each DependentClaimDetail As ClaimDetail In curDependent.ClaimDetails

                                    ' Dependent claims are written inside the dependent's level,
                                    ' before any of the subscriber's own claims. The billing row
                                    ' is reached through the dependent's subscriber link rather
                                    ' than through curBilling.
                                    ProcessClaimLoop(ediTRXHDR, DependentClaimDetail, curDependent.SubscriberInfo.BillingInfo, curSubciber.PayerName)
                                Next

                            Next


                            '**************************************************************************************
                            '*********** The following are claim detail level information ************************
                            '*********** Loop for each Subciber                            ************************
                            '**************************************************************************************
                            For Each SubscriberClaimDetail As ClaimDetail In curSubciber.ClaimDetails
                                ' Subscriber claims follow all of this subscriber's dependent
                                ' levels, because forward-write appends them after whatever
                                ' segment was created last.
                                ProcessClaimLoop(ediTRXHDR, SubscriberClaimDetail, curSubciber.BillingInfo, curSubciber.PayerName)
                            Next
                        Next
                    Next

                Next
            Next

        Next

        ' Save runs once, after every interchange is built. The check skips it when oEdiDoc was
        ' never set. The path is the strEDIFile chosen in the last iteration.
        If Not oEdiDoc Is Nothing Then
            oEdiDoc.Save(strEDIFile)
        End If
        End Using
    End Sub

End Class
