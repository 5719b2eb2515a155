' Stands in for EDIdEv FrameworkEDI's ediDocument: an X12 document written forward (CreateInterchange ...
' Save) or read forward (LoadEdi, FirstDataSegment, Next), with loops and areas taken from an SEF schema.
Imports System.IO
Imports System.Text

Namespace Edidev.FrameworkEDI

    Public Enum DocumentCursorTypeConstants
        Cursor_ForwardOnly
        Cursor_ForwardWrite
    End Enum

    Public Enum SchemaTypeIDConstants
        Schema_Standard_Exchange_Format
    End Enum

    ''' <summary>
    ''' One X12 file. Written: interchanges, groups and transaction sets in the order they are
    ''' created; Save adds the SE, GE and IEA trailers. Read: the segments of the loaded file in order.
    ''' </summary>
    Public Class ediDocument
        Private _schemas As New ediSchemas
        Private _interchanges As New List(Of ediInterchange)
        Private _segments As New List(Of ediDataSegment)

        Public Property CursorType As DocumentCursorTypeConstants
        Public Property SegmentTerminator As String = "~"
        Public Property ElementTerminator As String = "*"
        Public Property CompositeTerminator As String = ":"
        Public Property ReleaseIndicator As String = ""

        Public Shared Sub [Set](ByRef target As ediDocument, ByVal value As ediDocument)
            target = value
        End Sub

        Public Function GetSchemas() As ediSchemas
            Return _schemas
        End Function

        ''' <summary>
        ''' Reads the transaction set structures of an SEF file; a missing file throws.
        ''' </summary>
        Public Function ImportSchema(ByVal path As String, Optional ByVal schemaType As SchemaTypeIDConstants = SchemaTypeIDConstants.Schema_Standard_Exchange_Format) As ediSchema
            ' Only the .SETS section is read here, to place segments in loops and areas, and
            ' schemaType is ignored; FrameworkEDI takes the whole SEF definition, including
            ' segments and elements, and uses it to build and validate documents.
            Dim schema As ediSchema = ediSchema.Load(path)
            _schemas.Add(schema)
            Return schema
        End Function

        ''' <summary>
        ''' Both agency and version are ignored in this stub; FrameworkEDI uses them to choose the
        ''' standard that the interchange is written to.
        ''' </summary>
        Public Function CreateInterchange(ByVal agency As String, ByVal version As String) As ediInterchange
            Dim ic As New ediInterchange(Me)
            _interchanges.Add(ic)
            Return ic
        End Function

        ''' <summary>
        ''' Writes every interchange with its trailers: SE (segments from ST to SE, ST02),
        ''' GE (transaction sets, GS06) and IEA (groups, ISA13).
        ''' </summary>
        Public Sub Save(ByVal path As String)
            Dim sb As New StringBuilder
            For Each ic As ediInterchange In _interchanges
                Dim isa As ediDataSegment = ic.GetDataSegmentHeader()
                sb.Append(isa.ToText()).Append(SegmentTerminator)
                For Each grp As ediGroup In ic.Groups
                    sb.Append(grp.GetDataSegmentHeader().ToText()).Append(SegmentTerminator)
                    For Each ts As ediTransactionSet In grp.TransactionSets
                        Dim st As ediDataSegment = ts.GetDataSegmentHeader()
                        sb.Append(st.ToText()).Append(SegmentTerminator)
                        For Each seg As ediDataSegment In ts.Segments
                            sb.Append(seg.ToText()).Append(SegmentTerminator)
                        Next
                        Dim se As New ediDataSegment(Me, "SE")
                        se.DataElementValue(1) = (ts.Segments.Count + 2).ToString
                        se.DataElementValue(2) = st.DataElementValue(2)
                        sb.Append(se.ToText()).Append(SegmentTerminator)
                    Next
                    Dim ge As New ediDataSegment(Me, "GE")
                    ge.DataElementValue(1) = grp.TransactionSets.Count.ToString
                    ge.DataElementValue(2) = grp.GetDataSegmentHeader().DataElementValue(6)
                    sb.Append(ge.ToText()).Append(SegmentTerminator)
                Next
                Dim iea As New ediDataSegment(Me, "IEA")
                iea.DataElementValue(1) = ic.Groups.Count.ToString
                iea.DataElementValue(2) = isa.DataElementValue(13).PadLeft(9, "0"c)
                sb.Append(iea.ToText()).Append(SegmentTerminator)
            Next
            File.WriteAllText(path, sb.ToString, Encoding.ASCII)
        End Sub

        ''' <summary>
        ''' Reads the file's segments. A segment ends at the segment terminator's first character;
        ''' line breaks around segments are skipped.
        ''' </summary>
        Public Sub LoadEdi(ByVal path As String)
            Dim text As String = File.ReadAllText(path)
            ' The terminators come from the properties as they were set before this call, not from
            ' the file; FrameworkEDI takes an X12 file's delimiters from its ISA segment.
            Dim term As Char = SegmentTerminator.Trim(ControlChars.Cr, ControlChars.Lf)(0)
            _segments = New List(Of ediDataSegment)
            Dim nav As SefNavigator = Nothing
            For Each raw As String In SplitEscaped(text, term)
                Dim buffer As String = raw.Trim(ControlChars.Cr, ControlChars.Lf, " "c)
                If buffer.Length = 0 Then Continue For
                Dim seg As ediDataSegment = ediDataSegment.Parse(Me, buffer)
                Select Case seg.ID
                    Case "ISA", "GS", "GE", "IEA"
                        seg.Area = 0
                        seg.LoopSection = ""
                    Case Else
                        If seg.ID = "ST" Then nav = New SefNavigator(_schemas.FindSet(seg.DataElementValue(1)))
                        If nav Is Nothing Then nav = New SefNavigator(Nothing)
                        nav.Locate(seg.ID)
                        seg.Area = nav.Area
                        seg.LoopSection = nav.LoopSection
                End Select
                If _segments.Count > 0 Then _segments(_segments.Count - 1).NextSegment = seg
                _segments.Add(seg)
            Next
        End Sub

        Public ReadOnly Property FirstDataSegment As ediDataSegment
            Get
                If _segments.Count = 0 Then Return Nothing
                Return _segments(0)
            End Get
        End Property

        Public Sub Close()
            _segments = New List(Of ediDataSegment)
            _interchanges = New List(Of ediInterchange)
        End Sub

        ''' <summary>
        ''' Splits on sep where it is not preceded by the release indicator; the pieces keep their
        ''' release characters.
        ''' </summary>
        Friend Function SplitEscaped(ByVal text As String, ByVal sep As Char) As List(Of String)
            Dim parts As New List(Of String)
            Dim cur As New StringBuilder
            Dim i As Integer = 0
            While i < text.Length
                Dim c As Char = text(i)
                If ReleaseIndicator.Length > 0 AndAlso c = ReleaseIndicator(0) AndAlso i + 1 < text.Length Then
                    cur.Append(c).Append(text(i + 1))
                    i += 2
                    Continue While
                End If
                If c = sep Then
                    parts.Add(cur.ToString)
                    cur.Clear()
                Else
                    cur.Append(c)
                End If
                i += 1
            End While
            parts.Add(cur.ToString)
            Return parts
        End Function

        Friend Function Unescape(ByVal text As String) As String
            If ReleaseIndicator.Length = 0 OrElse Not text.Contains(ReleaseIndicator) Then Return text
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            While i < text.Length
                If text(i) = ReleaseIndicator(0) AndAlso i + 1 < text.Length Then i += 1
                sb.Append(text(i))
                i += 1
            End While
            Return sb.ToString
        End Function

        Friend Function Escape(ByVal text As String) As String
            If ReleaseIndicator.Length = 0 Then Return text
            Dim specials As String = ReleaseIndicator & ElementTerminator & CompositeTerminator & SegmentTerminator.Trim(ControlChars.Cr, ControlChars.Lf)
            Dim sb As New StringBuilder
            For Each c As Char In text
                If specials.IndexOf(c) >= 0 Then sb.Append(ReleaseIndicator(0))
                sb.Append(c)
            Next
            Return sb.ToString
        End Function
    End Class

    Public Class ediSchemas
        Private _list As New List(Of ediSchema)

        Public Property EnableStandardReference As Boolean = True

        Friend Sub Add(ByVal schema As ediSchema)
            _list.Add(schema)
        End Sub

        Friend Function FindSet(ByVal setId As String) As SefItem
            For Each s As ediSchema In _list
                If s.Sets.ContainsKey(setId) Then Return s.Sets(setId)
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' The .SETS section of an SEF file: per transaction set, its segments [ID,...] and loops
    ''' {LoopID:repeat[Trigger]...}, with ^ starting each table (area 1, 2, 3).
    ''' </summary>
    Public Class ediSchema
        Friend Sets As New Dictionary(Of String, SefItem)

        Friend Shared Function Load(ByVal path As String) As ediSchema
            Dim schema As New ediSchema
            Dim inSets As Boolean = False
            For Each line As String In File.ReadAllLines(path)
                If line.StartsWith(".") Then
                    inSets = line.Trim().ToUpperInvariant() = ".SETS"
                ElseIf inSets AndAlso line.Contains("=") Then
                    Dim eq As Integer = line.IndexOf("="c)
                    Dim pos As Integer = eq + 1
                    Dim area As Integer = 0
                    Dim root As New SefItem
                    root.Children = ParseItems(line, pos, area)
                    schema.Sets(line.Substring(0, eq).Trim()) = root
                End If
            Next
            Return schema
        End Function

        Private Shared Function ParseItems(ByVal text As String, ByRef pos As Integer, ByRef area As Integer) As List(Of SefItem)
            Dim items As New List(Of SefItem)
            While pos < text.Length
                Dim c As Char = text(pos)
                If c = "^"c Then
                    area += 1
                    pos += 1
                ElseIf c = "["c Then
                    Dim close As Integer = text.IndexOf("]"c, pos)
                    Dim id As String = text.Substring(pos + 1, close - pos - 1).Split(","c)(0).Trim()
                    items.Add(New SefItem With {.SegmentID = id, .Area = Math.Max(area, 1)})
                    pos = close + 1
                ElseIf c = "{"c Then
                    pos = text.IndexOfAny(New Char() {"["c, "{"c}, pos + 1)
                    Dim lp As New SefItem With {.Area = Math.Max(area, 1)}
                    lp.Children = ParseItems(text, pos, area)
                    items.Add(lp)
                ElseIf c = "}"c Then
                    pos += 1
                    Exit While
                Else
                    pos += 1
                End If
            End While
            Return items
        End Function
    End Class

    ''' <summary>
    ''' A segment of a set (SegmentID), or a loop (Children, whose first item is its trigger segment).
    ''' </summary>
    Friend Class SefItem
        Public SegmentID As String
        Public Children As List(Of SefItem)
        Public Area As Integer

        Public ReadOnly Property TriggerID As String
            Get
                If Children Is Nothing Then Return SegmentID
                Return Children(0).TriggerID
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Follows a transaction set's segments through its schema, forward only: a segment is looked up
    ''' at or after the current place of the innermost open loop, then of each enclosing one; a loop's
    ''' trigger segment opens it (again).
    ''' </summary>
    Friend Class SefNavigator
        Private _frames As New List(Of Frame)
        Private _area As Integer = 1

        Private Class Frame
            Public Items As List(Of SefItem)
            Public Index As Integer
        End Class

        Public Sub New(ByVal setRoot As SefItem)
            If setRoot IsNot Nothing Then _frames.Add(New Frame With {.Items = setRoot.Children})
        End Sub

        Public Sub Locate(ByVal id As String)
            For level As Integer = _frames.Count - 1 To 0 Step -1
                Dim fr As Frame = _frames(level)
                For k As Integer = fr.Index To fr.Items.Count - 1
                    Dim item As SefItem = fr.Items(k)
                    If item.TriggerID = id Then
                        _frames.RemoveRange(level + 1, _frames.Count - level - 1)
                        fr.Index = k
                        While item.Children IsNot Nothing
                            _frames.Add(New Frame With {.Items = item.Children})
                            item = item.Children(0)
                        End While
                        _area = _frames(0).Items(_frames(0).Index).Area
                        Return
                    End If
                Next
                If level > 0 AndAlso fr.Items(0).SegmentID = id Then
                    _frames.RemoveRange(level + 1, _frames.Count - level - 1)
                    fr.Index = 0
                    Return
                End If
            Next
        End Sub

        Public ReadOnly Property Area As Integer
            Get
                Return _area
            End Get
        End Property

        Public ReadOnly Property LoopSection As String
            Get
                Dim ids As New List(Of String)
                For level As Integer = 1 To _frames.Count - 1
                    ids.Add(_frames(level).Items(0).SegmentID)
                Next
                Return String.Join(";", ids)
            End Get
        End Property
    End Class

End Namespace
