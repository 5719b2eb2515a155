' Reads an 835 remittance file with the FrameworkEDI library and turns it into remittance entities
' in one context: a payment header, a claim-header group, claims, service lines, adjustments,
' amounts and remarks. All of them are saved in a single call at the end. The constructor stores
' the path and runs ProcessRemit at once, so a new instance has already finished importing.
' ProcessRemit walks the segments forward once and picks a branch by each segment's area, loop
' path and ID. Parent objects stay in local variables across iterations, so each child attaches to
' the most recent parent of its kind. After saving, the header's key is exposed through
' RemitHeaderKey.
Imports Edidev.FrameworkEDI
Imports TorteDex


''' <summary>
''' Each instance handles one file and owns its own entity context, so rows added by one instance
''' are saved only by that instance's SaveChanges.
''' </summary>
Public Class Remit

#Region " Class Variables "

    ''' <summary>
    ''' Initialized with the instance, before the constructor body runs, so it already exists when
    ''' the constructor calls ProcessRemit. Every AddTo call in ProcessRemit registers an entity
    ''' with this context, and nothing is written to the store until SaveChanges after the segment
    ''' loop.
    ''' </summary>
    Dim RemitData As RemitsEntities = New RemitsEntities(Common.GetEntityConnection("RemitsEntities"))
    ''' <summary>
    ''' Path of the 835 file to import; when it is Nothing, ProcessRemit returns at once and
    ''' RemitHeaderKey stays 0.
    ''' </summary>
    Dim str835FilePath As String
    ''' <summary>
    ''' Backing field for RemitHeaderKey.
    ''' </summary>
    Dim remitKey As Integer

#End Region

#Region " Constructor "

    ''' <summary>
    ''' All parsing and saving happens inside the constructor, so any file, parse or save exception
    ''' escapes from New and the caller gets no instance.
    ''' </summary>
    Public Sub New(ByVal str835File As String)
        str835FilePath = str835File
        ' Makes 0 the explicit result for the cases where ProcessRemit never assigns a key.
        RemitHeaderKey = 0

        ' ProcessRemit reads str835FilePath, so the field has to be assigned first, as done above.
        ProcessRemit()
    End Sub

#End Region

#Region " Methods "

    ''' <summary>
    ''' Each segment is dispatched on three values read from it: its Area (0, 1, 2 and 3 are handled
    ''' below), its LoopSection, which is a semicolon-joined path of loop IDs such as LX;CLP;SVC,
    ''' and its segment ID. Fields are copied by element position, where position 1 is the first
    ''' element after the segment ID. Because the method is public, it can be called again on the
    ''' same instance; that parses the file again, creates new entity objects, adds them and saves
    ''' again.
    ''' </summary>
    Public Sub ProcessRemit()
        ' BaseDirectory normally ends with a path separator, and the concatenation that builds the
        ' schema path relies on that.
        Dim appPath = AppDomain.CurrentDomain.BaseDirectory
        Dim schemaFilePath As String

        Dim ediFile As String
        Dim segCount As Long
        Dim strID As String
        Dim LoopLevel As String
        Dim Loop1000 As String = ""
        Dim DeliveryID As String = ""

        ''************  Importing The EDI File *******************************

        If str835FilePath Is Nothing Then
            Exit Sub
        End If

        ' The schema file must sit in the application's base directory under exactly this name.
        schemaFilePath = appPath & "835_005010X221A1.SEF"
        ediFile = str835FilePath
        ''***************************************************************************
        ''********  Load EDI 835
        ''***************************************************************************

        Dim udoc As Edidev.FrameworkEDI.ediDocument = New Edidev.FrameworkEDI.ediDocument
        ' Forward-only means each segment is visited once, in file order, and the loop never looks
        ' back. All state carried between iterations (Loop1000, the current claim and the current
        ' service line) therefore depends on segments arriving in loop order.
        udoc.CursorType = DocumentCursorTypeConstants.Cursor_ForwardOnly
        Dim uschemas As Edidev.FrameworkEDI.ediSchemas = udoc.GetSchemas
        uschemas.EnableStandardReference = False
        udoc.ImportSchema(schemaFilePath)
        ' The delimiters are fixed here rather than read from the file. A file must end each
        ' segment with a tilde followed by a carriage return, separate elements with asterisks and
        ' components with colons, or it will not split as expected. They are set before LoadEdi so
        ' the load uses them.
        udoc.SegmentTerminator = "~" & vbCr
        udoc.ElementTerminator = "*"
        udoc.CompositeTerminator = ":"
        ' Backslash is the release character, so a delimiter preceded by it is read as literal
        ' data.
        udoc.ReleaseIndicator = "\"

        ' LoadEdi and ImportSchema run before the Try, so an exception from either bypasses the
        ' Finally and udoc is not closed by it.
        udoc.LoadEdi(ediFile)
        Dim useg As Edidev.FrameworkEDI.ediDataSegment
        ' Starts at the first segment; segCount numbers segments from 1 and is incremented once at
        ' the end of each iteration.
        useg = udoc.FirstDataSegment
        segCount = 1
        Dim uarea As Integer
        Dim uloop As String

        ' The header and the claim-header group are created once before the loop and reused for
        ' the whole file. The other entity variables stay Nothing until their opening segment
        ' (CLP, SVC, CAS, AMT or LQ) appears.
        Dim remitHeader As RemitHeader = New RemitHeader
        Dim remitClaimHeader As RemitClaimHeader = New RemitClaimHeader
        Dim remitClaimDetail As RemitClaimDetail
        Dim remitServiceLineDetail As RemitServiceLineDetail
        Dim remitClaimAdjustment As RemitClaimAdjustment
        Dim remitClaimAmount As RemitClaimAmount
        Dim remitServiceLineAdjustment As RemitServiceLineAdjustment
        Dim remitServiceLineAmount As RemitServiceLineAmount
        Dim remitServiceLineRemark As RemitServiceLineRemark

        Try
        ' The loop ends when Next yields Nothing after the last segment, or early through Exit
        ' While when the version check fails.
        While Not useg Is Nothing
            ' Area, loop path and ID are read once per segment into locals, and LoopLevel is reset
            ' on every pass.
            uarea = useg.Area
            strID = useg.ID
            uloop = useg.LoopSection
            LoopLevel = ""

            ' Version check on the functional group header: GS08 must contain 5010 somewhere,
            ' compared case-insensitively, so a value such as 005010X221A1 passes. On failure a
            ' message box is shown and the loop stops. The Finally block still closes the
            ' document, and SaveChanges still runs for whatever earlier segments added.
            If useg.ID = "GS" Then
                If InStr(useg.DataElementValue(8), "5010", CompareMethod.Text) = 0 Then
                    MessageBox.Show("The Remittance file is invalid.", "Invalid Remittance File")
                    Exit While
                End If
            End If

            '' Level 0 *********************************************************************************
            'Loop 0 1 - Loop 0

            If uarea = 0 Then
                'Loop 0
                If strID = "IEA" Then
                    ' IEA02, the interchange control number, is set late in the walk, after the
                    ' header was already added to the context; SaveChanges runs after the loop,
                    ' once this value is in place.
                    remitHeader.InterchangeControlNum = useg.DataElementValue(2)
                End If

            ElseIf uarea = 1 Then
                '' Level 1 *********************************************************************************
                'Loop 1000 A
                'Loop 1 N1+PR - Payer Identification

                If uloop = "" Then

                    ' Area-1 segments outside any loop are the transaction's header segments. ST
                    ' has nothing to store, so its branch is empty.
                    If strID = "ST" Then
                    ElseIf strID = "BPR" Then
                        ' Each BPR element n goes to the field with suffix BPRnn; BPR09 is not
                        ' stored.
                        remitHeader.TransCode_BPR01 = useg.DataElementValue(1)
                        ' An empty amount is skipped and leaves the field unset. A non-empty one
                        ' goes through Decimal.Parse, which uses the current thread culture and
                        ' throws FormatException on text that is not a number, ending the import.
                        If useg.DataElementValue(2) <> vbNullString Then
                            remitHeader.ProvPmtAmt_BPR02 = Decimal.Parse(useg.DataElementValue(2))
                        End If
                        remitHeader.CrdDebitFlag_BPR03 = useg.DataElementValue(3)
                        remitHeader.PmtMethodCode_BPR04 = useg.DataElementValue(4)
                        remitHeader.PmtFormatCode_BPR05 = useg.DataElementValue(5)
                        remitHeader.SenderDFIQual_BPR06 = useg.DataElementValue(6)
                        remitHeader.SenderDFI_BPR07 = useg.DataElementValue(7)
                        remitHeader.SenderAcctNumQual_BPR08 = useg.DataElementValue(8)
                        remitHeader.PayerID_BPR10 = useg.DataElementValue(10)
                        remitHeader.PayerIDSupp_BPR11 = useg.DataElementValue(11)
                        remitHeader.RecevBankIDQual_BPR12 = useg.DataElementValue(12)
                        remitHeader.RecevBankID_BPR13 = useg.DataElementValue(13)
                        remitHeader.RecevAcctQual_BPR14 = useg.DataElementValue(14)
                        remitHeader.RecevAcctNum_BPR15 = useg.DataElementValue(15)
                        ' ParseExact demands exactly eight digits in year, month, day order. An
                        ' empty or differently formatted BPR16 throws, and the import ends with
                        ' nothing saved.
                        remitHeader.PmtDate_BPR16 = Date.ParseExact(useg.DataElementValue(16), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                    ElseIf strID = "TRN" Then
                        ' Only TRN01 equal to 1 is stored; TRN segments with any other trace type
                        ' code are ignored.
                        If useg.DataElementValue(1) = "1" Then
                            remitHeader.PmtRefNum_TRN02 = useg.DataElementValue(2)
                            remitHeader.PayerID_TRN03 = useg.DataElementValue(3)
                            remitHeader.PayerIDSupp_TRN04 = useg.DataElementValue(4)
                        End If
                    ElseIf strID = "REF" Then
                        ' Only a REF with qualifier EV is kept at this level; other header REF
                        ' segments are dropped.
                        If useg.DataElementValue(1) = "EV" Then
                            remitHeader.OtherRecevID_REF02 = useg.DataElementValue(2)
                        End If

                    ElseIf strID = "DTM" Then
                        ' Only DTM qualifier 405 is stored here, and as with BPR16 the date must
                        ' be eight digits or the import stops.
                        If useg.DataElementValue(1) = "405" Then
                            remitHeader.ProductionDate_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                        End If

                    End If  '' ID specificatins


                ElseIf uloop = "N1" Then
                    ' N1 opens a 1000 loop, and its N101 entity code is remembered in Loop1000.
                    ' That value persists across iterations, so the N3, N4, REF, PER and RDM
                    ' segments that follow are filed under the payer (PR) or payee (PE) branch.
                    ' Before any N1, Loop1000 is empty and such segments match neither branch.
                    If strID = "N1" Then
                        Loop1000 = useg.DataElementValue(1)
                    End If

                    If Loop1000 = "PR" Then

                        If strID = "N1" Then
                            ' Payer name and national ID come from N102 and N104; N103 is not
                            ' stored for the payer.
                            remitHeader.PayerName_1000A_N102 = useg.DataElementValue(2)
                            remitHeader.PayerNationalID_1000A_N104 = useg.DataElementValue(4)

                        ElseIf strID = "N3" Then
                            remitHeader.PayerAdd1_1000A_N3011 = useg.DataElementValue(1)
                            remitHeader.PayerAdd2_1000A_N302 = useg.DataElementValue(2)

                        ElseIf strID = "N4" Then
                            ' N401 to N403 are stored; N404 and later elements are not.
                            remitHeader.PayerCity_1000A_N401 = useg.DataElementValue(1)
                            remitHeader.PayerState_1000A_N402 = useg.DataElementValue(2)
                            remitHeader.PayerZip_1000A_N403 = useg.DataElementValue(3)

                        ElseIf strID = "REF" Then
                            ' REF01 is stored along with REF02, but only when it equals 2U, so the
                            ' stored qualifier is always 2U.
                            If useg.DataElementValue(1) = "2U" Then
                                remitHeader.PayerAddIDQual_1000A_REF01 = useg.DataElementValue(1)
                                remitHeader.PayerAddID_1000A_REF02 = useg.DataElementValue(2)
                            End If
                        ElseIf strID = "PER" Then
                            ' PER01 picks the contact: CX fills the business contact, BL the
                            ' technical contact, and 1C only a web address from PER04. Other
                            ' qualifiers are ignored, and a repeated PER with the same qualifier
                            ' overwrites the earlier values.
                            If useg.DataElementValue(1) = "CX" Then
                                remitHeader.PayerBusName_1000A_PER02 = useg.DataElementValue(2)
                                remitHeader.PayerBusNumQual_1000A_PER03 = useg.DataElementValue(3)
                                remitHeader.PayerBusNum_1000A_PER04 = useg.DataElementValue(4)
                            ElseIf useg.DataElementValue(1) = "BL" Then
                                remitHeader.PayerTechName_1000A_PER02 = useg.DataElementValue(2)
                                remitHeader.PayerTechNumQual_1000A_PER03 = useg.DataElementValue(3)
                                remitHeader.PayerTechNum_1000A_PER04 = useg.DataElementValue(4)
                            ElseIf useg.DataElementValue(1) = "1C" Then
                                remitHeader.PayerWebsiteURL_1000A_PER04 = useg.DataElementValue(4)
                            End If

                        End If  '' ID specificationss

                    ElseIf Loop1000 = "PE" Then  '' Loop 1000B N1+PE

                        If strID = "N1" Then
                            ' Unlike the payer N1, the payee N1 also stores N103, the ID
                            ' qualifier.
                            remitHeader.PayeeName_1000B_N1021 = useg.DataElementValue(2)
                            remitHeader.PayeeIDQual_1000B_N103 = useg.DataElementValue(3)
                            remitHeader.PayeeID_1000B_N104 = useg.DataElementValue(4)

                        ElseIf strID = "N3" Then
                            remitHeader.PayeeAdd1_1000B_N301 = useg.DataElementValue(1)
                            remitHeader.PayeeAdd2_1000B_N302 = useg.DataElementValue(2)

                        ElseIf strID = "N4" Then
                            remitHeader.PayeeCity_1000B_N401 = useg.DataElementValue(1)
                            remitHeader.PayeeState_1000B_N402 = useg.DataElementValue(2)
                            remitHeader.PayeeZip_1000B_N403 = useg.DataElementValue(3)

                        ElseIf strID = "REF" Then
                            ' These REF checks are separate Ifs rather than an ElseIf chain;
                            ' because the four qualifiers differ, at most one matches a given
                            ' segment.
                            If useg.DataElementValue(1) = "PQ" Then
                                remitHeader.PayeeAddID_1000B_REF02 = useg.DataElementValue(2)
                            End If
                            If useg.DataElementValue(1) = "0B" Then
                                remitHeader.StateLic_1000B_REF02 = useg.DataElementValue(2)
                            End If
                            If useg.DataElementValue(1) = "D3" Then
                                remitHeader.PharmNum_1000B_REF02 = useg.DataElementValue(2)
                            End If
                            If useg.DataElementValue(1) = "TJ" Then
                                remitHeader.FedTaxID_1000B_REF02 = useg.DataElementValue(2)
                            End If
                        ElseIf strID = "RDM" Then
                            ' RDM01 to RDM03 are copied as text with no checks.
                            remitHeader.DeliveryMethod_1000B_RDM01 = useg.DataElementValue(1)
                            remitHeader.DeliveryName_1000B_RDM02 = useg.DataElementValue(2)
                            remitHeader.DeliveryContactNum_1000B_RDM03 = useg.DataElementValue(3)

                        End If  '' ID specificatins

                    End If  '' Loop1000 

                End If

                ' Runs for every area-1 segment, including ones that set nothing, and adds the
                ' same remitHeader object each time. The header is therefore in the context before
                ' any claim header refers to it.
                RemitData.AddToRemitHeaders(remitHeader)

            ElseIf uarea = 2 Then
                '' Level 2 *********************************************************************************
                'Loop 2 2000 - 2000 based on LX segment value (mandatory 1-n loop)

                remitClaimHeader.RemitHeader = remitHeader

                ' LX01 is kept in DeliveryID for the current LX loop. The check comes before the
                ' loop-path test, so LX is read whatever its LoopSection.
                If strID = "LX" Then
                    DeliveryID = useg.DataElementValue(1)
                End If


                ' Segments whose loop path is exactly LX belong to the 2000 loop itself; deeper
                ' paths such as LX;CLP and LX;CLP;SVC fall to the Else branch.
                If uloop = "LX" Then
                    ' Each non-empty TS3 element n is parsed into the field with suffix TS3nn, and
                    ' an empty element leaves its field unset. TS303, TS306 to TS312, TS314, TS316
                    ' and TS319 are not stored. Because remitClaimHeader is created once for the
                    ' file, a TS3 in a later LX loop overwrites the values from an earlier one.
                    If strID = "TS3" Then
                        remitClaimHeader.ProviderID_2000_TS301 = useg.DataElementValue(1)
                        remitClaimHeader.FacilityCode_2000_TS302 = useg.DataElementValue(2)
                        If useg.DataElementValue(4) <> vbNullString Then
                            ' CInt on a string rounds to the nearest integer with ties to even, so
                            ' 12 stays 12 and 2.5 becomes 2.
                            remitClaimHeader.TotalClaimCount_2000_TS304 = CInt(useg.DataElementValue(4))
                        End If
                        If useg.DataElementValue(5) <> vbNullString Then
                            remitClaimHeader.TotalChargeAmt_2000_TS305 = Decimal.Parse(useg.DataElementValue(5))
                        End If
                        If useg.DataElementValue(13) <> vbNullString Then
                            remitClaimHeader.TotalMSPAmt_2000_TS313 = Decimal.Parse(useg.DataElementValue(13))
                        End If
                        If useg.DataElementValue(15) <> vbNullString Then
                            remitClaimHeader.TotalNonLabAmt_2000_TS315 = Decimal.Parse(useg.DataElementValue(15))
                        End If
                        If useg.DataElementValue(17) <> vbNullString Then
                            remitClaimHeader.TotalHCPCSChargeAmt_2000_TS317 = Decimal.Parse(useg.DataElementValue(17))
                        End If
                        If useg.DataElementValue(18) <> vbNullString Then
                            remitClaimHeader.TotalHCPCSPayAmt_2000_TS318 = Decimal.Parse(useg.DataElementValue(18))
                        End If
                        If useg.DataElementValue(20) <> vbNullString Then
                            remitClaimHeader.TotalProfCompCmt_2000_TS320 = Decimal.Parse(useg.DataElementValue(20))
                        End If
                        If useg.DataElementValue(21) <> vbNullString Then
                            remitClaimHeader.TotalPatLiabMetAmt_2000_TS321 = Decimal.Parse(useg.DataElementValue(21))
                        End If
                        If useg.DataElementValue(22) <> vbNullString Then
                            remitClaimHeader.TotalPatReimbAmt_2000_TS322 = Decimal.Parse(useg.DataElementValue(22))
                        End If
                        If useg.DataElementValue(23) <> vbNullString Then
                            ' TS323 is parsed as a decimal first, then Convert.ToInt32 rounds it
                            ' with ties to even: 3 gives 3, 2.5 gives 2 and 3.5 gives 4.
                            remitClaimHeader.TotalPIPCount_2000_TS323 = Convert.ToInt32(Decimal.Parse(useg.DataElementValue(23)))
                        End If
                        If useg.DataElementValue(24) <> vbNullString Then
                            remitClaimHeader.TotalPIPAdjAmt_2000_TS324 = Decimal.Parse(useg.DataElementValue(24))
                        End If

                    End If

                    ' Like the header, the claim-header group is added on every segment of the LX
                    ' loop, always as the same object.
                    RemitData.AddToRemitClaimHeaders(remitClaimHeader)


                Else
                    '' Level 3 *********************************************************************************
                    'Loop 3 2000 CLP - 2000 based on CLP segment value (mandatory 1-n loop)

                    If uloop = "LX;CLP" Then

                        ' CLP starts a new claim. A fresh RemitClaimDetail becomes the current
                        ' claim and stays current until the next CLP, so the NM1, REF, DTM and PER
                        ' segments after it fill this object, and CAS and AMT records link to it.
                        If strID = "CLP" Then
                            remitClaimDetail = New RemitClaimDetail
                            remitClaimDetail.RemitClaimHeader = remitClaimHeader
                            ' CLP01 to CLP09 map to the fields with the matching suffix, and the
                            ' three amounts are parsed only when present.
                            remitClaimDetail.PatControlNum_2100_CLP01 = useg.DataElementValue(1)
                            remitClaimDetail.ClmStatusCode_2100_CLP02 = useg.DataElementValue(2)
                            If useg.DataElementValue(3) <> vbNullString Then
                                remitClaimDetail.TotalChargeAmt_2100_CLP03 = Decimal.Parse(useg.DataElementValue(3))
                            End If
                            If useg.DataElementValue(4) <> vbNullString Then
                                remitClaimDetail.TotalPayAmt_2100_CLP04 = Decimal.Parse(useg.DataElementValue(4))
                            End If
                            If useg.DataElementValue(5) <> vbNullString Then
                                remitClaimDetail.TotalPatResp_2100_CLP05 = Decimal.Parse(useg.DataElementValue(5))
                            End If
                            remitClaimDetail.ClaimFilingInd_2100_CLP06 = useg.DataElementValue(6)
                            remitClaimDetail.PayerClaimControlNum_2100_CLP07 = useg.DataElementValue(7)
                            remitClaimDetail.FacilityCode_2100_CLP08 = useg.DataElementValue(8)
                            remitClaimDetail.ClaimFreqCode_2100_CLP09 = useg.DataElementValue(9)

                        ElseIf strID = "CAS" Then
                            ' A CAS segment holds one group code in CAS01 and up to six triples of
                            ' reason, amount and units, at positions 2-4, 5-7, 8-10, 11-13, 14-16
                            ' and 17-19. Each triple becomes its own RemitClaimAdjustment that
                            ' carries the shared group code. For example,
                            ' CAS*CO*45*100.00*1*253*20.00 gives two rows, both CO: reason 45 with
                            ' 100.00 and 1 unit, then reason 253 with 20.00 and no units.
                            remitClaimAdjustment = New RemitClaimAdjustment
                            remitClaimAdjustment.RemitClaimDetail = remitClaimDetail
                            remitClaimAdjustment.AdjCode_2100_CAS01 = useg.DataElementValue(1)
                            remitClaimAdjustment.AdjReasonCode_2100_CAS02 = useg.DataElementValue(2)
                            If useg.DataElementValue(3) <> vbNullString Then
                                remitClaimAdjustment.AdjAmount_2100_CAS03 = Decimal.Parse(useg.DataElementValue(3))
                            End If
                            If useg.DataElementValue(4) <> vbNullString Then
                                remitClaimAdjustment.AdjUnits_2100_CAS04 = CInt(useg.DataElementValue(4))
                            End If

                            ' The first triple is always recorded, even when its reason element is
                            ' empty.
                            RemitData.AddToRemitClaimAdjustments(remitClaimAdjustment)

                            ' Later triples are recorded only when their reason code is present;
                            ' an empty reason skips that triple's amount and units even if they
                            ' are filled.
                            If useg.DataElementValue(5) <> vbNullString Then
                                remitClaimAdjustment = New RemitClaimAdjustment
                                remitClaimAdjustment.RemitClaimDetail = remitClaimDetail
                                remitClaimAdjustment.AdjCode_2100_CAS01 = useg.DataElementValue(1)
                                remitClaimAdjustment.AdjReasonCode_2100_CAS02 = useg.DataElementValue(5)
                                If useg.DataElementValue(6) <> vbNullString Then
                                    remitClaimAdjustment.AdjAmount_2100_CAS03 = Decimal.Parse(useg.DataElementValue(6))
                                End If
                                If useg.DataElementValue(7) <> vbNullString Then
                                    remitClaimAdjustment.AdjUnits_2100_CAS04 = CInt(useg.DataElementValue(7))
                                End If

                                RemitData.AddToRemitClaimAdjustments(remitClaimAdjustment)
                            End If

                            If useg.DataElementValue(8) <> vbNullString Then
                                remitClaimAdjustment = New RemitClaimAdjustment
                                remitClaimAdjustment.RemitClaimDetail = remitClaimDetail
                                remitClaimAdjustment.AdjCode_2100_CAS01 = useg.DataElementValue(1)
                                remitClaimAdjustment.AdjReasonCode_2100_CAS02 = useg.DataElementValue(8)
                                If useg.DataElementValue(9) <> vbNullString Then
                                    remitClaimAdjustment.AdjAmount_2100_CAS03 = Decimal.Parse(useg.DataElementValue(9))
                                End If
                                If useg.DataElementValue(10) <> vbNullString Then
                                    remitClaimAdjustment.AdjUnits_2100_CAS04 = CInt(useg.DataElementValue(10))
                                End If

                                RemitData.AddToRemitClaimAdjustments(remitClaimAdjustment)
                            End If

                            If useg.DataElementValue(11) <> vbNullString Then
                                remitClaimAdjustment = New RemitClaimAdjustment
                                remitClaimAdjustment.RemitClaimDetail = remitClaimDetail
                                remitClaimAdjustment.AdjCode_2100_CAS01 = useg.DataElementValue(1)
                                remitClaimAdjustment.AdjReasonCode_2100_CAS02 = useg.DataElementValue(11)
                                If useg.DataElementValue(12) <> vbNullString Then
                                    remitClaimAdjustment.AdjAmount_2100_CAS03 = Decimal.Parse(useg.DataElementValue(12))
                                End If
                                If useg.DataElementValue(13) <> vbNullString Then
                                    remitClaimAdjustment.AdjUnits_2100_CAS04 = CInt(useg.DataElementValue(13))
                                End If

                                RemitData.AddToRemitClaimAdjustments(remitClaimAdjustment)
                            End If

                            If useg.DataElementValue(14) <> vbNullString Then
                                remitClaimAdjustment = New RemitClaimAdjustment
                                remitClaimAdjustment.RemitClaimDetail = remitClaimDetail
                                remitClaimAdjustment.AdjCode_2100_CAS01 = useg.DataElementValue(1)
                                remitClaimAdjustment.AdjReasonCode_2100_CAS02 = useg.DataElementValue(14)
                                If useg.DataElementValue(15) <> vbNullString Then
                                    remitClaimAdjustment.AdjAmount_2100_CAS03 = Decimal.Parse(useg.DataElementValue(15))
                                End If
                                If useg.DataElementValue(16) <> vbNullString Then
                                    remitClaimAdjustment.AdjUnits_2100_CAS04 = CInt(useg.DataElementValue(16))
                                End If

                                RemitData.AddToRemitClaimAdjustments(remitClaimAdjustment)
                            End If

                            ' This is the sixth and last triple; elements after CAS19 are not
                            ' read.
                            If useg.DataElementValue(17) <> vbNullString Then
                                remitClaimAdjustment = New RemitClaimAdjustment
                                remitClaimAdjustment.RemitClaimDetail = remitClaimDetail
                                remitClaimAdjustment.AdjCode_2100_CAS01 = useg.DataElementValue(1)
                                remitClaimAdjustment.AdjReasonCode_2100_CAS02 = useg.DataElementValue(17)
                                If useg.DataElementValue(18) <> vbNullString Then
                                    remitClaimAdjustment.AdjAmount_2100_CAS03 = Decimal.Parse(useg.DataElementValue(18))
                                End If
                                If useg.DataElementValue(19) <> vbNullString Then
                                    remitClaimAdjustment.AdjUnits_2100_CAS04 = CInt(useg.DataElementValue(19))
                                End If

                                RemitData.AddToRemitClaimAdjustments(remitClaimAdjustment)
                            End If

                        ElseIf strID = "AMT" Then
                            ' Each AMT becomes a separate RemitClaimAmount under the current
                            ' claim, with the qualifier from AMT01 and the amount from AMT02 when
                            ' present.
                            remitClaimAmount = New RemitClaimAmount
                            remitClaimAmount.RemitClaimDetail = remitClaimDetail
                            remitClaimAmount.AmtCode_2100_AMT01 = useg.DataElementValue(1)
                            If useg.DataElementValue(2) <> vbNullString Then
                                remitClaimAmount.AmtAmount_2100_AMT02 = Decimal.Parse(useg.DataElementValue(2))
                            End If

                            RemitData.AddToRemitClaimAmounts(remitClaimAmount)

                        ElseIf strID = "NM1" Then
                            ' NM101 selects the party: QC patient, IL insured, 82 rendering
                            ' provider, TT other carrier, PR priority payer, GB other subscriber.
                            ' Each code writes only its own fields on the current claim, and other
                            ' codes are ignored.
                            If useg.DataElementValue(1) = "QC" Then  '' Loop 2100B
                                ' NM106 and NM107 are not stored for the patient.
                                remitClaimDetail.PatLastName_2100_NM103 = useg.DataElementValue(3)
                                remitClaimDetail.PatFirstName_2100_NM104 = useg.DataElementValue(4)
                                remitClaimDetail.PatMiddleName_2100_NM105 = useg.DataElementValue(5)
                                remitClaimDetail.PatIDQual_2100_NM108 = useg.DataElementValue(8)
                                remitClaimDetail.PatID_2100_NM1109 = useg.DataElementValue(9)

                            ElseIf useg.DataElementValue(1) = "IL" Then
                                remitClaimDetail.InsrdLastName_2100_NM103 = useg.DataElementValue(3)
                                remitClaimDetail.InsrdFirstName_2100_NM104 = useg.DataElementValue(4)
                                remitClaimDetail.InsrdMiddleName_2100_NM105 = useg.DataElementValue(5)
                                remitClaimDetail.InsrdIDQual_2100_NM108 = useg.DataElementValue(8)
                                remitClaimDetail.InsrdID_2100_NM109 = useg.DataElementValue(9)

                            ElseIf useg.DataElementValue(1) = "82" Then
                                ' The rendering provider has no middle-name field, so NM105 is
                                ' dropped here.
                                remitClaimDetail.RendProvLastName_2100_NM103 = useg.DataElementValue(3)
                                remitClaimDetail.RendProvFirstName_2100_NM104 = useg.DataElementValue(4)
                                remitClaimDetail.RendProvIDQual_2100_NM108 = useg.DataElementValue(8)
                                remitClaimDetail.RendProvID_2100_NM109 = useg.DataElementValue(9)

                            ElseIf useg.DataElementValue(1) = "TT" Then
                                ' TT and PR keep only the name in NM103 and the code pair in NM108
                                ' and NM109.
                                remitClaimDetail.OtherCarrierName_2100_NM103 = useg.DataElementValue(3)
                                remitClaimDetail.OtherCarrierCodeQual_2100_NM108 = useg.DataElementValue(8)
                                remitClaimDetail.OtherCarrierCode_2100_NM109 = useg.DataElementValue(9)

                            ElseIf useg.DataElementValue(1) = "PR" Then
                                remitClaimDetail.PriorityPayerName_2100_NM103 = useg.DataElementValue(3)
                                remitClaimDetail.PriorityPayerCodeQual_2100_NM108 = useg.DataElementValue(8)
                                remitClaimDetail.PriorityPayerCode_2100_NM109 = useg.DataElementValue(9)

                            ElseIf useg.DataElementValue(1) = "GB" Then
                                remitClaimDetail.OtherSubscrLastName_2100_NM103 = useg.DataElementValue(3)
                                remitClaimDetail.OtherSubscrFirstName_2100_NM104 = useg.DataElementValue(4)
                                remitClaimDetail.OtherSubscrIDQual_2100_NM108 = useg.DataElementValue(8)
                                remitClaimDetail.OtherSubscrID_2100_NM109 = useg.DataElementValue(9)

                            End If  '' Loop 2100 PAT,IL,DN,NM

                        ElseIf strID = "REF" Then
                            ' REF01 chooses which claim field receives REF02. The first eight
                            ' qualifiers fill OtherClaim fields and the rest fill
                            ' rendering-provider fields. An unknown qualifier is ignored, and a
                            ' repeated qualifier overwrites the earlier value.
                            If useg.DataElementValue(1) = "1L" Then
                                remitClaimDetail.OtherClaimPolicyNumID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1W" Then
                                remitClaimDetail.OtherClaimMemberID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "28" Then
                                remitClaimDetail.OtherClaimEmpID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "6P" Then
                                remitClaimDetail.OtherClaimGroupNumID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "EA" Then
                                remitClaimDetail.OtherClaimMedRecID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "G1" Then
                                remitClaimDetail.OtherClaimPriorAuthID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "IG" Then
                                remitClaimDetail.OtherClaimInsPolNumID_2100_REF01 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "SY" Then
                                remitClaimDetail.OtherClaimSSNID_2100_REF01 = useg.DataElementValue(2)

                            ElseIf useg.DataElementValue(1) = "0B" Then
                                remitClaimDetail.RendProvStateLicNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1A" Then
                                remitClaimDetail.RendProvBlueCrossProvNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1B" Then
                                remitClaimDetail.RendProvBlueShieldProvNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1C" Then
                                remitClaimDetail.RendProvMedicareNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1D" Then
                                remitClaimDetail.RendProvMedicaidNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1G" Then
                                remitClaimDetail.RendProvUPINNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1H" Then
                                remitClaimDetail.RendProvChampusNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "1J" Then
                                remitClaimDetail.RendProvFacilityIDNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "D3" Then
                                remitClaimDetail.RendProvPharmNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "G2" Then
                                remitClaimDetail.RendProvCommercialNum_2100_REF02 = useg.DataElementValue(2)
                            ElseIf useg.DataElementValue(1) = "LU" Then
                                remitClaimDetail.RendProvLocationNum_2100_REF02 = useg.DataElementValue(2)
                            End If

                        ElseIf strID = "DTM" Then
                            ' DTM01 picks the claim date: 232 start, 233 end, 036 coverage expiry,
                            ' 050 received. The comparison is on strings, so the leading zeros
                            ' matter and 36 would not match 036.
                            If useg.DataElementValue(1) = "232" Then
                                remitClaimDetail.ClaimStartDate_2100_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                            ElseIf useg.DataElementValue(1) = "233" Then
                                remitClaimDetail.ClaimEndDate_2100_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                            ElseIf useg.DataElementValue(1) = "036" Then
                                remitClaimDetail.CoverageExpireDate_2100_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                            ElseIf useg.DataElementValue(1) = "050" Then
                                remitClaimDetail.ClaimReceivedDate_2100_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                            End If

                        ElseIf strID = "PER" Then
                            ' Only the CX contact is kept, with the name from PER02 and the number
                            ' or address from PER04; PER03 and PER05 onward are not stored.
                            If useg.DataElementValue(1) = "CX" Then
                                remitClaimDetail.ClaimContactName_2100_PER02 = useg.DataElementValue(2)
                                remitClaimDetail.ClaimContactInfo_2100_PER04 = useg.DataElementValue(4)
                            End If

                        End If  '' ID specificatins

                        ' Runs after every segment in the LX;CLP loop, so the current claim is
                        ' added to the context on each of them.
                        RemitData.AddToRemitClaimDetails(remitClaimDetail)

                    Else
                        '' Level 4 *********************************************************************************
                        'Loop 4 SVC - 2110 based on SVC segment value (optional 0-n loop)

                        If uloop = "LX;CLP;SVC" Then
                            ' SVC starts a new service line, attached to the current claim. It
                            ' stays current for the following DTM, REF, CAS, AMT and LQ segments
                            ' until the next SVC.
                            If strID = "SVC" Then
                                remitServiceLineDetail = New RemitServiceLineDetail
                                remitServiceLineDetail.RemitClaimDetail = remitClaimDetail
                                ' SVC01 is a composite, and the second argument picks the
                                ' component. For HC:12345:25, component 2 gives 12345 and
                                ' component 3 gives the first modifier, 25. The qualifier in
                                ' component 1 and any further modifiers are not stored. SVC06
                                ' below is read the same way.
                                remitServiceLineDetail.ProcedureCode_2110_SVC01 = useg.DataElementValue(1, 2)
                                remitServiceLineDetail.ProcedureCodeMod_2110_SVC01 = useg.DataElementValue(1, 3)
                                If useg.DataElementValue(2) <> vbNullString Then
                                    remitServiceLineDetail.LineChargeAmount_2110_SVC02 = Decimal.Parse(useg.DataElementValue(2))
                                End If
                                If useg.DataElementValue(3) <> vbNullString Then
                                    remitServiceLineDetail.LinePaymentAmount_2110_SVC03 = Decimal.Parse(useg.DataElementValue(3))
                                End If
                                ' The SVC04 revenue code is kept as text, while the SVC05 and
                                ' SVC07 unit counts go through CInt with ties rounded to even.
                                remitServiceLineDetail.NUBCRevenueCode_2110_SVC04 = useg.DataElementValue(4)
                                If useg.DataElementValue(5) <> vbNullString Then
                                    remitServiceLineDetail.LineUnits_2110_SVC05 = CInt(useg.DataElementValue(5))
                                End If
                                remitServiceLineDetail.OrigProcedureCode_2110_SVC06 = useg.DataElementValue(6, 2)
                                remitServiceLineDetail.OrigProcedureCodeMod_2110_SVC06 = useg.DataElementValue(6, 3)
                                If useg.DataElementValue(7) <> vbNullString Then
                                    remitServiceLineDetail.OrigLineUnits_2110_SVC07 = CInt(useg.DataElementValue(7))
                                End If

                            ElseIf strID = "DTM" Then
                                ' DTM01 150 gives the start date, 151 the end date and 472 a
                                ' single service date; other qualifiers are ignored.
                                If useg.DataElementValue(1) = "150" Then
                                    remitServiceLineDetail.ServiceStartDate_2110_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                                ElseIf useg.DataElementValue(1) = "151" Then
                                    remitServiceLineDetail.ServiceEndDate_2110_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                                ElseIf useg.DataElementValue(1) = "472" Then
                                    remitServiceLineDetail.ServiceSingleDate_2110_DTM02 = Date.ParseExact(useg.DataElementValue(2), "yyyyMMdd", New System.Globalization.CultureInfo("en-US"))
                                End If

                            ElseIf strID = "REF" Then
                                ' REF01 selects the field for REF02 as labelled on each branch;
                                ' HPI is the only three-character qualifier, and unknown
                                ' qualifiers are ignored.
                                If useg.DataElementValue(1) = "G1" Then
                                    remitServiceLineDetail.PriorAuth_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "6R" Then          '' LineItemControlNumber
                                    remitServiceLineDetail.LineItemControlNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "BB" Then          '' AuthorizationNumber
                                    remitServiceLineDetail.AuthNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "LU" Then          '' LocationNumber
                                    remitServiceLineDetail.LocationNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "0B" Then          '' RenderingProviderLicenseNumber
                                    remitServiceLineDetail.RendProvStateLicNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1A" Then          '' RenderingProviderBlueCrossNumber
                                    remitServiceLineDetail.RendProvBlueCrossNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1B" Then          '' RenderingProviderBlueShieldNumber
                                    remitServiceLineDetail.RendProvBlueShieldNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1C" Then          '' RenderingProviderMedicareNumber
                                    remitServiceLineDetail.RendProvMedicareNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1D" Then          '' RenderingProviderMedicaidNumber
                                    remitServiceLineDetail.RendProvMedicaidNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1G" Then          '' RenderingProviderUPIN
                                    remitServiceLineDetail.RendProvUPINNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1H" Then          '' RenderingProviderCHAMPUSNumber
                                    remitServiceLineDetail.RendProvChampusNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "1J" Then          '' RenderingProviderFacilityID
                                    remitServiceLineDetail.RendProvFacilityID_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "D3" Then          '' RenderingProviderPharmacyNumber
                                    remitServiceLineDetail.RendProvPharmNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "G2" Then          '' RenderingProviderCommercialNumber
                                    remitServiceLineDetail.RendProvCommercialNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "HPI" Then         '' National Provider ID
                                    remitServiceLineDetail.RendProvHNPI_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "SY" Then          '' SSN
                                    remitServiceLineDetail.RendProvSSN_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "TJ" Then          '' ProviderTaxIdentificationNum
                                    remitServiceLineDetail.RendProvTaxIDNum_2110_REF02 = useg.DataElementValue(2)
                                ElseIf useg.DataElementValue(1) = "0K" Then          '' HealthPolicyNum
                                    remitServiceLineDetail.HealthPolicyID_2110_REF02 = useg.DataElementValue(2)
                                End If

                            ElseIf strID = "CAS" Then
                                ' Service-line CAS is split into rows exactly like the claim-level
                                ' CAS: the first triple always, and later triples only when their
                                ' reason is present, up to six in all.
                                remitServiceLineAdjustment = New RemitServiceLineAdjustment
                                remitServiceLineAdjustment.RemitServiceLineDetail = remitServiceLineDetail
                                remitServiceLineAdjustment.AdjCode_2110_CAS01 = useg.DataElementValue(1)
                                remitServiceLineAdjustment.AdjReasonCode_2110_CAS02 = useg.DataElementValue(2)
                                If useg.DataElementValue(3) <> vbNullString Then
                                    remitServiceLineAdjustment.AdjAmount_2110_CAS03 = Decimal.Parse(useg.DataElementValue(3))
                                End If
                                If useg.DataElementValue(4) <> vbNullString Then
                                    remitServiceLineAdjustment.AdjUnits_2110_CAS04 = CInt(useg.DataElementValue(4))
                                End If

                                RemitData.AddToRemitServiceLineAdjustments(remitServiceLineAdjustment)

                                If useg.DataElementValue(5) <> vbNullString Then
                                    remitServiceLineAdjustment = New RemitServiceLineAdjustment
                                    remitServiceLineAdjustment.RemitServiceLineDetail = remitServiceLineDetail
                                    remitServiceLineAdjustment.AdjCode_2110_CAS01 = useg.DataElementValue(1)
                                    remitServiceLineAdjustment.AdjReasonCode_2110_CAS02 = useg.DataElementValue(5)
                                    If useg.DataElementValue(6) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjAmount_2110_CAS03 = Decimal.Parse(useg.DataElementValue(6))
                                    End If
                                    If useg.DataElementValue(7) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjUnits_2110_CAS04 = CInt(useg.DataElementValue(7))
                                    End If

                                    RemitData.AddToRemitServiceLineAdjustments(remitServiceLineAdjustment)
                                End If

                                If useg.DataElementValue(8) <> vbNullString Then
                                    remitServiceLineAdjustment = New RemitServiceLineAdjustment
                                    remitServiceLineAdjustment.RemitServiceLineDetail = remitServiceLineDetail
                                    remitServiceLineAdjustment.AdjCode_2110_CAS01 = useg.DataElementValue(1)
                                    remitServiceLineAdjustment.AdjReasonCode_2110_CAS02 = useg.DataElementValue(8)
                                    If useg.DataElementValue(9) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjAmount_2110_CAS03 = Decimal.Parse(useg.DataElementValue(9))
                                    End If
                                    If useg.DataElementValue(10) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjUnits_2110_CAS04 = CInt(useg.DataElementValue(10))
                                    End If

                                    RemitData.AddToRemitServiceLineAdjustments(remitServiceLineAdjustment)
                                End If

                                If useg.DataElementValue(11) <> vbNullString Then
                                    remitServiceLineAdjustment = New RemitServiceLineAdjustment
                                    remitServiceLineAdjustment.RemitServiceLineDetail = remitServiceLineDetail
                                    remitServiceLineAdjustment.AdjCode_2110_CAS01 = useg.DataElementValue(1)
                                    remitServiceLineAdjustment.AdjReasonCode_2110_CAS02 = useg.DataElementValue(11)
                                    If useg.DataElementValue(12) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjAmount_2110_CAS03 = Decimal.Parse(useg.DataElementValue(12))
                                    End If
                                    If useg.DataElementValue(13) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjUnits_2110_CAS04 = CInt(useg.DataElementValue(13))
                                    End If

                                    RemitData.AddToRemitServiceLineAdjustments(remitServiceLineAdjustment)
                                End If

                                If useg.DataElementValue(14) <> vbNullString Then
                                    remitServiceLineAdjustment = New RemitServiceLineAdjustment
                                    remitServiceLineAdjustment.RemitServiceLineDetail = remitServiceLineDetail
                                    remitServiceLineAdjustment.AdjCode_2110_CAS01 = useg.DataElementValue(1)
                                    remitServiceLineAdjustment.AdjReasonCode_2110_CAS02 = useg.DataElementValue(14)
                                    If useg.DataElementValue(15) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjAmount_2110_CAS03 = Decimal.Parse(useg.DataElementValue(15))
                                    End If
                                    If useg.DataElementValue(16) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjUnits_2110_CAS04 = CInt(useg.DataElementValue(16))
                                    End If

                                    RemitData.AddToRemitServiceLineAdjustments(remitServiceLineAdjustment)
                                End If

                                ' Final triple at this level; nothing after CAS19 is looked at.
                                If useg.DataElementValue(17) <> vbNullString Then
                                    remitServiceLineAdjustment = New RemitServiceLineAdjustment
                                    remitServiceLineAdjustment.RemitServiceLineDetail = remitServiceLineDetail
                                    remitServiceLineAdjustment.AdjCode_2110_CAS01 = useg.DataElementValue(1)
                                    remitServiceLineAdjustment.AdjReasonCode_2110_CAS02 = useg.DataElementValue(17)
                                    If useg.DataElementValue(18) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjAmount_2110_CAS03 = Decimal.Parse(useg.DataElementValue(18))
                                    End If
                                    If useg.DataElementValue(19) <> vbNullString Then
                                        remitServiceLineAdjustment.AdjUnits_2110_CAS04 = CInt(useg.DataElementValue(19))
                                    End If

                                    RemitData.AddToRemitServiceLineAdjustments(remitServiceLineAdjustment)
                                End If

                            ElseIf strID = "AMT" Then
                                ' AMT02 is converted with CDec, which like Decimal.Parse follows
                                ' the current culture; an empty amount leaves the field unset.
                                remitServiceLineAmount = New RemitServiceLineAmount
                                remitServiceLineAmount.RemitServiceLineDetail = remitServiceLineDetail
                                remitServiceLineAmount.AmtCode_2110_AMT01 = useg.DataElementValue(1)
                                If useg.DataElementValue(2) <> vbNullString Then
                                    remitServiceLineAmount.AmtAmount_2110_AMT02 = CDec(useg.DataElementValue(2))
                                End If

                                RemitData.AddToRemitServiceLineAmounts(remitServiceLineAmount)

                            ElseIf strID = "LQ" Then
                                ' Each LQ becomes its own remark row linked to the current service
                                ' line, with the qualifier from LQ01 and the code from LQ02.
                                remitServiceLineRemark = New RemitServiceLineRemark
                                remitServiceLineRemark.RemitServiceLineDetail = remitServiceLineDetail
                                remitServiceLineRemark.RemarkCodeQual_2110_LQ01 = useg.DataElementValue(1)
                                remitServiceLineRemark.RemarkCode_2110_LQ02 = useg.DataElementValue(2)

                                RemitData.AddToRemitServiceLineRemarks(remitServiceLineRemark)

                            End If  '' ID specifications

                            ' Runs after every segment in the SVC loop, adding the current service
                            ' line each time.
                            RemitData.AddToRemitServiceLineDetails(remitServiceLineDetail)
                        End If  '' End of Level 4

                    End If  '' End of 1-3

                End If  ''  End of Level 1-3 

            ElseIf uarea = 3 Then
                '' Level 4 *********************************************************************************
                'Loop Footer - 1-n 

                If uloop = "" Then
                    ' SE02, the transaction set control number, comes from the area-3 trailer and
                    ' is written onto the header that is already in the context.
                    If strID = "SE" Then
                        remitHeader.TransSetControlNum = useg.DataElementValue(2)
                    End If
                End If

            End If  ''  End of Levels 0-4

            segCount += 1
            ' Set replaces useg with the next segment. With the forward-only cursor the previous
            ' segment is not revisited, and Nothing after the last segment ends the While.
            ediDataSegment.Set(useg, useg.Next)

        End While

        ' Closed before saving, and also when an exception is thrown in the loop.
        Finally
            udoc.Close()
        End Try
        ' Reached only when the loop ends without an exception. There is no Catch, so a parse or
        ' date error propagates after Close and none of the added entities are saved. A version
        ' mismatch, by contrast, still reaches this call.
        RemitData.SaveChanges()

        ' Comparing with Nothing compares with the key type's default, which is 0 for a number, so
        ' a key of 0 leaves RemitHeaderKey at the 0 set in the constructor. The key's text is
        ' converted back to Integer on assignment.
        If remitHeader.HeaderKey <> Nothing Then
            RemitHeaderKey = remitHeader.HeaderKey.ToString
        End If


    End Sub

#End Region

#Region " Properties "

    ''' <summary>
    ''' Gives callers the import result: the saved header's key, or 0 when no path was given or no
    ''' non-zero key was found. The setter is public, so callers can overwrite it.
    ''' </summary>
    Property RemitHeaderKey() As Integer
        Get
            Return remitKey
        End Get
        Set(ByVal Value As Integer)
            remitKey = Value
        End Set
    End Property

#End Region

End Class
