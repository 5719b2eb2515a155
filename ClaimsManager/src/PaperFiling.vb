''' <summary>
''' Files the charges whose insurer takes the CMS-1500 (08/05) form. It fills the same boxes as the
''' 02/12 filing under a header of form type 39 and hands back a PaperClaim, which prints CMSForm.
''' </summary>
Public Class PaperFiling
    Inherits PaperFiling0212

    Protected Overrides ReadOnly Property FormType() As Integer
        Get
            Return 39
        End Get
    End Property

    Public Overrides Function FinalizeFiling() As Claim
        Dim filed As Claim = MyBase.FinalizeFiling()
        Dim pclaim As New PaperClaim
        pclaim.ClaimRootID = filed.ClaimRootID
        pclaim.DistributionList = filed.DistributionList
        Return pclaim
    End Function

End Class
