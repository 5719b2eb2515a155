' Builds an X12 837 professional claim file (005010X222A1) from the electronic-claim database
' records linked to ClaimRootID. Print walks the entity graph from interchange to functional
' group, header, billing provider, subscriber and dependent, and writes one envelope or segment
' for each level into a forward-write EDI document. Nested loops emit segments in file order. A
' shared HL counter links each level to its parent. The document is saved once, after every loop
' has finished.
Imports Edidev.FrameworkEDI
Imports TorteDex

Partial Public Class EClaimSecondary
    Inherits Claim

    ''' <summary>
    ''' Output path for the saved file. When it is Nothing, Print builds a timestamped name ending
    ''' in .837 in the application base directory.
    ''' </summary>
    Public FilePath As String
    ''' <summary>
    ''' Set from each interchange's control number, so after Print it holds the value from the last
    ''' interchange processed.
    ''' </summary>
    Public ClaimRefNumb As String
    ''' <summary>
    ''' Set from each header's Headerkey, so after Print it holds the key of the last transaction
    ''' set written.
    ''' </summary>
    Public AckRefNumb As String
    ''' <summary>
    ''' Holds the document being built. It is kept as a field so the save after the loops can reach
    ''' it; it stays Nothing only if this instance has never created a document.
    ''' </summary>
    Private WithEvents oEdiDoc As ediDocument

    ''' <summary>
    ''' Writes segments strictly in output order, because the document uses a forward-write cursor.
    ''' Moving a block inside the loops changes the order of segments in the file. ProcessClaimLoop
    ''' is called for each claim once the subscriber or dependent segments above it are written.
    ''' </summary>
    Public Overrides Sub Print()
        Dim db As New ElectronicClaimEntities(Common.GetElecClaimEntityConnection)
        Dim dir As String = System.AppDomain.CurrentDomain.BaseDirectory
        Dim filePathTemp As String = Nothing
        Dim ediInt As ediInterchange = Nothing
        Dim ediGrp As ediGroup = Nothing
        Dim ediTransactionSet As ediTransactionSet = Nothing
        Dim ediDataSegment As ediDataSegment = Nothing

        ' Each interchange whose Interkey matches ClaimRootID gets a new document, schema and
        ' output path. Only the document and path from the final iteration reach the save at the
        ' end.
        For Each myInterchange In (From c In db.Interchanges Where c.Interkey = ClaimRootID Select c)
            dir = System.AppDomain.CurrentDomain.BaseDirectory
            Dim schemaPath As String = dir & "837_005010X222A1.SEF"
            If FilePath Is Nothing Then
                ' The name is the current time in yyMMddHHmmss format with .837 appended, placed
                ' directly in the base directory.
                filePathTemp = dir & Now.ToString("yyMMddHHmmss") & ".837"
            Else
                filePathTemp = FilePath
            End If

            ' A new document replaces any earlier one on each interchange pass. The cursor type
            ' must be set before segments are created.
            ediDocument.Set(oEdiDoc, New ediDocument)
            oEdiDoc.CursorType = DocumentCursorTypeConstants.Cursor_ForwardWrite

            Dim Schemas As ediSchemas = oEdiDoc.GetSchemas
            Dim oSchema As ediSchema

            ' Standard reference is turned off before the SEF schema is imported. The schema file
            ' must exist in the application base directory, or the import fails.
            Schemas.EnableStandardReference = False
            oSchema = oEdiDoc.ImportSchema(schemaPath, SchemaTypeIDConstants.Schema_Standard_Exchange_Format)

            ' When bUseCarriageReturn is True, segments end with ~ only. Otherwise ~ is followed
            ' by CRLF, so each segment sits on its own line.
            If bUseCarriageReturn Then
                oEdiDoc.SegmentTerminator = "~"
            Else
                oEdiDoc.SegmentTerminator = "~" & vbCrLf
            End If

            ' These delimiters must agree with the ISA header below: ISA16 is written as ":" to
            ' match CompositeTerminator.
            oEdiDoc.ElementTerminator = "*"
            oEdiDoc.CompositeTerminator = ":"
            oEdiDoc.ReleaseIndicator = "\"

            ediInterchange.Set(ediInt, oEdiDoc.CreateInterchange("X", "005010X222A1"))
            ediDataSegment.Set(ediDataSegment, ediInt.GetDataSegmentHeader)

            ' ISA01 through ISA16 fill in order. ISA09 uses a six-digit yyMMdd date and ISA10 uses
            ' HHmm. ISA11 "^" is the repetition separator, and ISA12 "00501" is the interchange
            ' version.
            ediDataSegment.DataElementValue(1) = myInterchange.AuthQlfr
            ediDataSegment.DataElementValue(2) = myInterchange.AuthInfo
            ediDataSegment.DataElementValue(3) = myInterchange.SecurQlfr
            ediDataSegment.DataElementValue(4) = myInterchange.SecurInfo
            ediDataSegment.DataElementValue(5) = myInterchange.SenderQlfr
            ediDataSegment.DataElementValue(6) = myInterchange.SenderID
            ediDataSegment.DataElementValue(7) = myInterchange.ReceiverQlfr
            ediDataSegment.DataElementValue(8) = myInterchange.ReceiverID
            ediDataSegment.DataElementValue(9) = Now.ToString("yyMMdd")
            ediDataSegment.DataElementValue(10) = Now.ToString("HHmm")
            ediDataSegment.DataElementValue(11) = "^"
            ediDataSegment.DataElementValue(12) = "00501"
            ediDataSegment.DataElementValue(13) = myInterchange.ControlNo
            ediDataSegment.DataElementValue(14) = myInterchange.AckReq
            ediDataSegment.DataElementValue(15) = myInterchange.UsageInd
            ediDataSegment.DataElementValue(16) = ":"
            ClaimRefNumb = myInterchange.ControlNo

            For Each myfuncGroup In myInterchange.FuncGroups

                ' Each functional group gets a GS header with the same implementation guide
                ' identifier. GS04 uses an eight-digit yyyyMMdd date, unlike the six-digit date in
                ' ISA09.
                ediGroup.Set(ediGrp, ediInt.CreateGroup("005010X222A1"))

                ediDataSegment.Set(ediDataSegment, ediGrp.GetDataSegmentHeader)
                ediDataSegment.DataElementValue(1) = myfuncGroup.FuncID
                ediDataSegment.DataElementValue(2) = myfuncGroup.SenderCode
                ediDataSegment.DataElementValue(3) = myfuncGroup.ReceiverCode
                ediDataSegment.DataElementValue(4) = Now.ToString("yyyyMMdd")
                ediDataSegment.DataElementValue(5) = Now.ToString("HHmm")
                ediDataSegment.DataElementValue(6) = myfuncGroup.ControlNo
                ediDataSegment.DataElementValue(7) = "X"
                ediDataSegment.DataElementValue(8) = "005010X222A1"

                For Each myHeader In myfuncGroup.Headers

                    ' ParentCount resets for each header, so HL numbers start again at 1 in every
                    ' transaction set. HlCount keeps the current billing provider's HL number so
                    ' that its subscribers can point to it.
                    Dim ParentCount As Integer = 0
                    Dim HlCount As Integer

                    AckRefNumb = myHeader.Headerkey.ToString

                    ediTransactionSet.Set(ediTransactionSet, ediGrp.CreateTransactionSet("837"))

                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.GetDataSegmentHeader)
                    ' The #####0000 format pads ST02 to at least four digits, while longer keys
                    ' pass through unchanged. For example, Headerkey 7 becomes "0007" and 123456
                    ' stays "123456".
                    ediDataSegment.DataElementValue(2) = String.Format("{0:#####0000}", myHeader.Headerkey)
                    ediDataSegment.DataElementValue(3) = "005010X222A1"

                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("BHT"))
                    ' BHT01 "0019" is the structure code and BHT06 "CH" marks a chargeable claim.
                    ' BHT03 takes the unpadded Headerkey, unlike the padded ST02.
                    ediDataSegment.DataElementValue(1) = "0019"
                    ediDataSegment.DataElementValue(2) = "00" 'transcation set purpose code
                    ediDataSegment.DataElementValue(3) = myHeader.Headerkey
                    ediDataSegment.DataElementValue(4) = Now.ToString("yyyyMMdd")
                    ediDataSegment.DataElementValue(5) = Now.ToString("HHmm")
                    ediDataSegment.DataElementValue(6) = "CH"

                    ' The index in a loop path tells apart repeated loops at the same level.
                    ' NM1(1) holds the submitter (41) with its PER contact, and NM1(2) holds the
                    ' receiver (40).
                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("NM1(1)\NM1"))
                    ediDataSegment.DataElementValue(1) = "41" 'Submitter 
                    ediDataSegment.DataElementValue(2) = "2"
                    ediDataSegment.DataElementValue(3) = myHeader.SubmitterCompanyName
                    ediDataSegment.DataElementValue(8) = "46"
                    ediDataSegment.DataElementValue(9) = myHeader.SubmitterCode

                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("NM1(1)\PER"))
                    ediDataSegment.DataElementValue(1) = "IC"
                    ediDataSegment.DataElementValue(2) = myHeader.SubmitterContactName
                    ediDataSegment.DataElementValue(3) = myHeader.SubmitterContactQual
                    ediDataSegment.DataElementValue(4) = myHeader.SubmitterContactNumber
                    ' The extension qualifier EX and its value are written only when an extension
                    ' exists, which leaves PER05 and PER06 empty otherwise.
                    If myHeader.SubmitterContactExt IsNot Nothing Then
                        ediDataSegment.DataElementValue(5) = "EX"
                        ediDataSegment.DataElementValue(6) = myHeader.SubmitterContactExt
                    End If

                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("NM1(2)\NM1"))
                    ediDataSegment.DataElementValue(1) = "40" 'Receiver
                    ediDataSegment.DataElementValue(2) = "2"
                    ediDataSegment.DataElementValue(3) = myHeader.ReceiverCompanyName
                    ediDataSegment.DataElementValue(8) = "46"
                    ediDataSegment.DataElementValue(9) = myHeader.ReceiverCode

                    For Each myHL In myHeader.BillingInfoes

                        ' Billing provider HL records have no parent, so element 2 stays empty.
                        ' HL04 "1" declares that subscriber HL records follow.
                        ParentCount += 1
                        HlCount = ParentCount

                        ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\HL"))
                        ediDataSegment.DataElementValue(1) = ParentCount
                        ediDataSegment.DataElementValue(3) = "20" 'billing code = 20
                        ediDataSegment.DataElementValue(4) = "1"

                        If myHL.BillTaxonomy IsNot Nothing Then
                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\PRV"))
                            ediDataSegment.DataElementValue(1) = "BI"
                            ediDataSegment.DataElementValue(2) = "PXC"
                            ediDataSegment.DataElementValue(3) = myHL.BillTaxonomy
                        End If

                        ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\NM1"))
                        ediDataSegment.DataElementValue(1) = "85"
                        ' A BillQlfr of exactly "2" writes an organisation name. Any other value,
                        ' including Nothing, writes last and first name as a person.
                        If myHL.BillQlfr = "2" Then
                            ediDataSegment.DataElementValue(2) = "2"
                            ediDataSegment.DataElementValue(3) = myHL.BillCompanyName
                        Else
                            ediDataSegment.DataElementValue(2) = "1"
                            ediDataSegment.DataElementValue(3) = myHL.BillProvLastName
                            ediDataSegment.DataElementValue(4) = myHL.BillProvFirstName
                        End If
                        ediDataSegment.DataElementValue(8) = "XX"
                        ediDataSegment.DataElementValue(9) = myHL.BillNPI

                        ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\N3"))
                        ediDataSegment.DataElementValue(1) = myHL.BillAddress1
                        ediDataSegment.DataElementValue(2) = myHL.BillAddress2

                        ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\N4"))
                        ediDataSegment.DataElementValue(1) = myHL.BillCity
                        ediDataSegment.DataElementValue(2) = myHL.BillState
                        ediDataSegment.DataElementValue(3) = myHL.BillZip

                        ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\REF"))
                        ediDataSegment.DataElementValue(1) = myHL.BillTaxIDType
                        ediDataSegment.DataElementValue(2) = myHL.BillTaxID

                        ' The pay-to loop (87) and its address are written only when PayToAddress1
                        ' is present. The pay-to NM1 carries no name or identifier.
                        If myHL.PayToAddress1 IsNot Nothing Then
                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\NM1"))
                            ediDataSegment.DataElementValue(1) = "87"
                            ediDataSegment.DataElementValue(2) = "2"

                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\N3"))
                            ediDataSegment.DataElementValue(1) = myHL.PayToAddress1
                            ediDataSegment.DataElementValue(2) = myHL.PayToAddress2

                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\N4"))
                            ediDataSegment.DataElementValue(1) = myHL.PayToCity
                            ediDataSegment.DataElementValue(2) = myHL.PayToState
                            ediDataSegment.DataElementValue(3) = myHL.PayToZip
                        End If

                        For Each myClaimHL In myHL.SubscriberInfoes

                            ' Each subscriber takes the next HL number and points to HlCount.
                            ' ChildCount saves the subscriber's own number for its dependents. For
                            ' example, billing HL 1 is followed by subscriber HL 2 with parent 1
                            ' and dependent HL 3 with parent 2, and the next subscriber becomes HL
                            ' 4 with parent 1.
                            ParentCount += 1
                            Dim ChildCount As Integer = ParentCount

                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\HL"))
                            ediDataSegment.DataElementValue(1) = ParentCount
                            ediDataSegment.DataElementValue(2) = HlCount
                            ediDataSegment.DataElementValue(3) = "22"
                            ' IIf turns a Nothing relationship into an empty string, so the "18"
                            ' comparisons below cannot fail on null. Only "18" marks the
                            ' subscriber as the patient.
                            Dim myPatRel As String = IIf(IsNothing(myClaimHL.PatRelToSubscriber), "", myClaimHL.PatRelToSubscriber)
                            ' When the subscriber is the patient, HL04 is "0" because no dependent
                            ' HL is expected. Every other relationship gives "1".
                            If myPatRel = "18" Then
                                ediDataSegment.DataElementValue(4) = "0"
                            Else
                                ediDataSegment.DataElementValue(4) = "1"
                            End If
                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\SBR"))
                            ediDataSegment.DataElementValue(1) = myClaimHL.PolType
                            If myPatRel = "18" Then
                                ediDataSegment.DataElementValue(2) = "18"
                            End If
                            ediDataSegment.DataElementValue(3) = myClaimHL.PolGroupNo
                            ' The group name fills SBR04 only when there is no group number. Both
                            ' operands are plain null tests, so the non-short-circuit And does no
                            ' harm.
                            If myClaimHL.PolGroupName IsNot Nothing And
                                myClaimHL.PolGroupNo Is Nothing Then
                                ediDataSegment.DataElementValue(4) = myClaimHL.PolGroupName
                            End If
                            If myClaimHL.PolMedicareTypeCode IsNot Nothing Then
                                ediDataSegment.DataElementValue(5) = myClaimHL.PolMedicareTypeCode
                            End If
                            ediDataSegment.DataElementValue(9) = myClaimHL.PolClaimFilingInd

                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\NM1"))
                            ediDataSegment.DataElementValue(1) = "IL"
                            ediDataSegment.DataElementValue(2) = "1"
                            ediDataSegment.DataElementValue(3) = myClaimHL.SubLastName
                            ediDataSegment.DataElementValue(4) = myClaimHL.SubFirstName
                            ediDataSegment.DataElementValue(5) = myClaimHL.SubMiddle
                            ediDataSegment.DataElementValue(7) = myClaimHL.SubSuffix
                            ediDataSegment.DataElementValue(8) = "MI"
                            ediDataSegment.DataElementValue(9) = myClaimHL.PolMemberID

                            ' The subscriber's address and demographics are written only when the
                            ' subscriber is the patient. DMG also requires a date of birth,
                            ' formatted yyyyMMdd.
                            If myPatRel = "18" Then
                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\N3"))
                                ediDataSegment.DataElementValue(1) = myClaimHL.SubAddress1
                                ediDataSegment.DataElementValue(2) = myClaimHL.SubAddress2

                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\N4"))
                                ediDataSegment.DataElementValue(1) = myClaimHL.SubCity
                                ediDataSegment.DataElementValue(2) = myClaimHL.SubState
                                ediDataSegment.DataElementValue(3) = myClaimHL.SubZip

                                If myClaimHL.SubDOB.HasValue Then
                                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\DMG"))
                                    ediDataSegment.DataElementValue(1) = "D8"
                                    ediDataSegment.DataElementValue(2) = myClaimHL.SubDOB.Value.ToString("yyyyMMdd")
                                    ediDataSegment.DataElementValue(3) = myClaimHL.SubGender
                                End If
                            End If

                            ' Only an SY-type secondary ID goes into REF(1). AndAlso keeps the
                            ' string comparison from running on Nothing.
                            If myClaimHL.PolSecIDType IsNot Nothing AndAlso myClaimHL.PolSecIDType = "SY" Then
                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\REF(1)"))
                                ediDataSegment.DataElementValue(1) = "SY"
                                ediDataSegment.DataElementValue(2) = myClaimHL.PolSecID
                            End If

                            ' For a self-patient the property-casualty claim number goes under the
                            ' subscriber. For dependents, the same subscriber value is written in
                            ' the patient loop further down.
                            If myPatRel = "18" Then
                                If myClaimHL.PropCasClaimNum IsNot Nothing Then
                                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\REF(2)"))
                                    ediDataSegment.DataElementValue(1) = "Y4"
                                    ediDataSegment.DataElementValue(2) = myClaimHL.PropCasClaimNum
                                End If
                            End If

                            ' REFNumber is shared by the payer and billing-provider secondary ID
                            ' lists, so their REF occurrences run on without restarting. For
                            ' example, "2U,A|FY,B" followed by "G2,C" produces REF(1), REF(2) and
                            ' REF(3).
                            Dim REFNumber As Integer = 0
                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\NM1"))
                            ediDataSegment.DataElementValue(1) = "PR"
                            ediDataSegment.DataElementValue(2) = "2"
                            ediDataSegment.DataElementValue(3) = myClaimHL.PayerName
                            ediDataSegment.DataElementValue(8) = "PI"
                            ediDataSegment.DataElementValue(9) = myClaimHL.NationalPayerID

                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\N3"))
                            ediDataSegment.DataElementValue(1) = myClaimHL.PayerAddr1
                            ediDataSegment.DataElementValue(2) = myClaimHL.PayerAddr2

                            ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\N4"))
                            ediDataSegment.DataElementValue(1) = myClaimHL.PayerCity
                            ediDataSegment.DataElementValue(2) = myClaimHL.PayerState
                            ediDataSegment.DataElementValue(3) = myClaimHL.PayerZip

                            If myClaimHL.PayerSecIDValues IsNot Nothing Then
                                ' The value is a list of qualifier,value pairs separated by "|".
                                ' Each pair must contain a comma, because myPair(1) is read
                                ' without a length check.
                                Dim myIDS() As String = Split(myClaimHL.PayerSecIDValues, "|")
                                For Each IDPair In myIDS
                                    Dim myPair() As String = Split(IDPair, ",")
                                    REFNumber += 1
                                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\REF(" & REFNumber & ")"))
                                    ediDataSegment.DataElementValue(1) = myPair(0)
                                    ediDataSegment.DataElementValue(2) = myPair(1)
                                Next
                            End If

                            If myClaimHL.BillProvSecIDValues IsNot Nothing Then
                                Dim myIDS() As String = Split(myClaimHL.BillProvSecIDValues, "|")
                                For Each IDPair In myIDS
                                    Dim myPair() As String = Split(IDPair, ",")
                                    REFNumber += 1
                                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1(2)\REF(" & REFNumber & ")"))
                                    ediDataSegment.DataElementValue(1) = myPair(0)
                                    ediDataSegment.DataElementValue(2) = myPair(1)
                                Next
                            End If

                            ' Each dependent takes the next HL number from the shared counter, and
                            ' its parent is the subscriber's saved ChildCount. Code 23 with HL04
                            ' "0" marks a patient level that has no children.
                            For Each myDepHL In myClaimHL.DependentInfoes

                                ParentCount += 1

                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\HL"))
                                ediDataSegment.DataElementValue(1) = ParentCount
                                ediDataSegment.DataElementValue(2) = ChildCount
                                ediDataSegment.DataElementValue(3) = "23"
                                ediDataSegment.DataElementValue(4) = "0"

                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\PAT"))
                                ediDataSegment.DataElementValue(1) = myDepHL.PatRelToSubscriber

                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1"))
                                ediDataSegment.DataElementValue(1) = "QC"
                                ediDataSegment.DataElementValue(2) = "1"
                                ediDataSegment.DataElementValue(3) = myDepHL.DepLastName
                                ediDataSegment.DataElementValue(4) = myDepHL.DepFirstName
                                ediDataSegment.DataElementValue(5) = myDepHL.DepMiddle

                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\N3"))
                                ediDataSegment.DataElementValue(1) = myDepHL.DepAddress1
                                ediDataSegment.DataElementValue(2) = myDepHL.DepAddress2

                                ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\N4"))
                                ediDataSegment.DataElementValue(1) = myDepHL.DepCity
                                ediDataSegment.DataElementValue(2) = myDepHL.DepState
                                ediDataSegment.DataElementValue(3) = myDepHL.DepZip

                                If myDepHL.DepDOB.HasValue Then
                                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\DMG"))
                                    ediDataSegment.DataElementValue(1) = "D8"
                                    ediDataSegment.DataElementValue(2) = myDepHL.DepDOB.Value.ToString("yyyyMMdd")
                                    ediDataSegment.DataElementValue(3) = myDepHL.DepGender
                                End If

                                ' The Y4 number comes from the subscriber record (myClaimHL), not
                                ' from the dependent, and is repeated for each dependent.
                                If myClaimHL.PropCasClaimNum IsNot Nothing Then
                                    ediDataSegment.Set(ediDataSegment, ediTransactionSet.CreateDataSegment("HL\NM1\REF(2)"))
                                    ediDataSegment.DataElementValue(1) = "Y4"
                                    ediDataSegment.DataElementValue(2) = myClaimHL.PropCasClaimNum
                                End If

                                ' A dependent's claims are written right after that dependent's
                                ' patient segments. The billing info is reached through the
                                ' dependent's subscriber, and the payer name comes from the
                                ' subscriber.
                                For Each myClaim In myDepHL.ClaimDetails
                                    ProcessClaimLoop(ediTransactionSet,
                                                     myClaim,
                                                     myDepHL.SubscriberInfo.BillingInfo,
                                                     myClaimHL.PayerName)
                                Next myClaim
                            Next myDepHL
                            ' The subscriber's own claims are written after all of its dependents
                            ' and their claims, and use the subscriber's billing info and payer
                            ' name.
                            For Each myClaim In myClaimHL.ClaimDetails
                                ProcessClaimLoop(ediTransactionSet,
                                                 myClaim,
                                                 myClaimHL.BillingInfo,
                                                 myClaimHL.PayerName)

                            Next myClaim
                        Next
                    Next

                Next
            Next

        Next
        ' Writes the document to filePathTemp once, after every loop has finished. If no
        ' interchange matched and no document was ever created, nothing is written.
        If oEdiDoc IsNot Nothing Then oEdiDoc.Save(filePathTemp)
    End Sub
End Class
