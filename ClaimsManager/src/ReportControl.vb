''' <summary>
''' Holds a named report control's X and Y position as plain public fields.
''' </summary>
Public Class ReportControl
    Public Name As String
    Public X As Double
    Public Y As Double

    Public Sub New(m_Name As String, m_X As Double, m_Y As Double)
        Name = m_Name
        X = m_X
        Y = m_Y
    End Sub
End Class
