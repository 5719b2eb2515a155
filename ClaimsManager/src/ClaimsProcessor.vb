''' <summary>
''' Runs one filing over the shared DistributionList: ProcessBy initializes the filing, passes it
''' every distribution in list order, then returns the Claim that FinalizeFiling builds, so the list
''' must be set before ProcessBy is called.
''' </summary>
Public Class ClaimsProcessor

    Private _distriblist As List(Of FenneTor.InsuranceDistribution)

    Public Property DistributionList() As List(Of FenneTor.InsuranceDistribution)
        Get
            Return _distriblist
        End Get
        Set(ByVal value As List(Of FenneTor.InsuranceDistribution))
            _distriblist = value
        End Set
    End Property

    Public Function ProcessBy(ByVal filing As Filing) As Claim
        filing.InitFiling()
        For Each distrb As FenneTor.InsuranceDistribution In _distriblist
            filing.ProcessDistribution(distrb)
        Next
        ProcessBy = filing.FinalizeFiling()
    End Function

End Class
