Public Class EFileErrorRpt

    Public FilePath As String
    Public ClaimRefNum As String
    Public AckRefNum As String

    Public Sub New(strMessage As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' The literal text "vbcrlf" becomes a comma; "<BR/>" tags become line breaks.
        lblError.Text = Replace(Replace(strMessage, "vbcrlf", ", "), "<BR/>", vbCr)
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
