' Stands in for EDIdEv FrameworkEDI's envelopes and segments: ediInterchange, ediGroup,
' ediTransactionSet, ediDataSegment and ediWarnings.
Imports System.Text

Namespace Edidev.FrameworkEDI

    Public Class ediInterchange
        Private _header As ediDataSegment
        Friend Groups As New List(Of ediGroup)
        Private _doc As ediDocument

        Friend Sub New(ByVal doc As ediDocument)
            _doc = doc
            _header = New ediDataSegment(doc, "ISA")
        End Sub

        Public Shared Sub [Set](ByRef target As ediInterchange, ByVal value As ediInterchange)
            target = value
        End Sub

        ''' <summary>The ISA segment.</summary>
        Public Function GetDataSegmentHeader() As ediDataSegment
            Return _header
        End Function

        ''' <summary>
        ''' The version argument is ignored in this stub; in FrameworkEDI it names the standard
        ''' release that the group's transaction sets are built against.
        ''' </summary>
        Public Function CreateGroup(ByVal version As String) As ediGroup
            Dim grp As New ediGroup(_doc)
            Groups.Add(grp)
            Return grp
        End Function
    End Class

    Public Class ediGroup
        Private _header As ediDataSegment
        Friend TransactionSets As New List(Of ediTransactionSet)
        Private _doc As ediDocument

        Friend Sub New(ByVal doc As ediDocument)
            _doc = doc
            _header = New ediDataSegment(doc, "GS")
        End Sub

        Public Shared Sub [Set](ByRef target As ediGroup, ByVal value As ediGroup)
            target = value
        End Sub

        ''' <summary>The GS segment.</summary>
        Public Function GetDataSegmentHeader() As ediDataSegment
            Return _header
        End Function

        Public Function CreateTransactionSet(ByVal setId As String) As ediTransactionSet
            Dim ts As New ediTransactionSet(_doc, setId)
            TransactionSets.Add(ts)
            Return ts
        End Function
    End Class

    Public Class ediTransactionSet
        Private _header As ediDataSegment
        Friend Segments As New List(Of ediDataSegment)
        Private _doc As ediDocument

        Friend Sub New(ByVal doc As ediDocument, ByVal setId As String)
            _doc = doc
            _header = New ediDataSegment(doc, "ST")
            _header.DataElementValue(1) = setId
        End Sub

        Public Shared Sub [Set](ByRef target As ediTransactionSet, ByVal value As ediTransactionSet)
            target = value
        End Sub

        ''' <summary>The ST segment, with ST01 set to the transaction set ID.</summary>
        Public Function GetDataSegmentHeader() As ediDataSegment
            Return _header
        End Function

        ''' <summary>
        ''' Appends a segment. The path names its loop, e.g. "HL\NM1(2)\REF(3)"; the segment ID is
        ''' the last part without its occurrence number.
        ''' </summary>
        Public Function CreateDataSegment(ByVal path As String) As ediDataSegment
            Dim id As String = path.Substring(path.LastIndexOf("\"c) + 1)
            If id.Contains("(") Then id = id.Substring(0, id.IndexOf("("c))
            Dim seg As New ediDataSegment(_doc, id)
            Segments.Add(seg)
            Return seg
        End Function
    End Class

    ''' <summary>
    ''' One segment: its elements (from 1), each a list of components (from 1).
    ''' </summary>
    Public Class ediDataSegment
        Private Shared ReadOnly IsaWidths() As Integer = {2, 10, 2, 10, 2, 15, 2, 15, 6, 4, 1, 5, 9, 1, 1, 1}
        Private _doc As ediDocument
        Private _elements As New List(Of List(Of String))
        Private _buffer As String
        Friend NextSegment As ediDataSegment

        Public ReadOnly Property ID As String
        Public Property Area As Integer
        Public Property LoopSection As String = ""

        Friend Sub New(ByVal doc As ediDocument, ByVal segId As String)
            _doc = doc
            ID = segId
        End Sub

        Public Shared Sub [Set](ByRef target As ediDataSegment, ByVal value As ediDataSegment)
            target = value
        End Sub

        ''' <summary>
        ''' An element, or with component > 0 one of its components; "" when absent.
        ''' </summary>
        Public Property DataElementValue(ByVal element As Integer, Optional ByVal component As Integer = 0) As String
            Get
                If element < 1 OrElse element > _elements.Count Then Return ""
                Dim comps As List(Of String) = _elements(element - 1)
                If component = 0 Then Return String.Join(_doc.CompositeTerminator, comps)
                If component > comps.Count Then Return ""
                Return comps(component - 1)
            End Get
            Set(ByVal value As String)
                While _elements.Count < element
                    _elements.Add(New List(Of String) From {""})
                End While
                If value Is Nothing Then value = ""
                If component = 0 Then
                    _elements(element - 1) = New List(Of String) From {value}
                Else
                    Dim comps As List(Of String) = _elements(element - 1)
                    While comps.Count < component
                        comps.Add("")
                    End While
                    comps(component - 1) = value
                End If
            End Set
        End Property

        ''' <summary>The segment's text as read, without its terminator.</summary>
        Public ReadOnly Property SegmentBuffer As String
            Get
                If _buffer Is Nothing Then Return ToText()
                Return _buffer
            End Get
        End Property

        Public ReadOnly Property [Next] As ediDataSegment
            Get
                Return NextSegment
            End Get
        End Property

        Friend Shared Function Parse(ByVal doc As ediDocument, ByVal buffer As String) As ediDataSegment
            Dim parts As List(Of String) = doc.SplitEscaped(buffer, doc.ElementTerminator(0))
            Dim seg As New ediDataSegment(doc, parts(0))
            seg._buffer = buffer
            For i As Integer = 1 To parts.Count - 1
                Dim comps As New List(Of String)
                For Each c As String In doc.SplitEscaped(parts(i), doc.CompositeTerminator(0))
                    comps.Add(doc.Unescape(c))
                Next
                seg._elements.Add(comps)
            Next
            Return seg
        End Function

        ''' <summary>
        ''' The segment as written: ISA with every element padded to its fixed width (ISA13 with
        ''' zeros); any other segment escaped and without trailing empty elements or components.
        ''' </summary>
        Friend Function ToText() As String
            Dim sb As New StringBuilder(ID)
            If ID = "ISA" Then
                For i As Integer = 1 To 16
                    Dim v As String = DataElementValue(i)
                    If i = 13 Then v = v.PadLeft(IsaWidths(i - 1), "0"c) Else v = v.PadRight(IsaWidths(i - 1))
                    sb.Append(_doc.ElementTerminator).Append(v)
                Next
                Return sb.ToString
            End If
            Dim values As New List(Of String)
            For Each comps As List(Of String) In _elements
                Dim escaped As New List(Of String)
                For Each c As String In comps
                    escaped.Add(_doc.Escape(c))
                Next
                While escaped.Count > 1 AndAlso escaped(escaped.Count - 1) = ""
                    escaped.RemoveAt(escaped.Count - 1)
                End While
                values.Add(String.Join(_doc.CompositeTerminator, escaped))
            Next
            While values.Count > 0 AndAlso values(values.Count - 1) = ""
                values.RemoveAt(values.Count - 1)
            End While
            For Each v As String In values
                sb.Append(_doc.ElementTerminator).Append(v)
            Next
            Return sb.ToString
        End Function
    End Class

    ''' <summary>Declared by the readers; no member is called.</summary>
    Public Class ediWarnings
    End Class

End Namespace
