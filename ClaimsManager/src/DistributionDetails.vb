Imports FenneTor

Partial Public Class DistributionDetails
    Public Charge As ClientTransaction = Nothing
    Public Client As Client = Nothing
    Public ClientDiag As ClientDiagnosis = Nothing
    Public BillProv As Provider = Nothing
    Public RendProv As Provider = Nothing
    Public DestPayerPol As InsurancePolicy = Nothing
    Public DestPayer As InsuranceCompany = Nothing
    Public BillProvDestPayerPrefs As ProvInsrSetting = Nothing
    Public BillProvOthrPayerPrefs As ProvInsrSetting = Nothing
    Public OtherPayerPol As InsurancePolicy = Nothing
    Public OtherPayer As InsuranceCompany = Nothing
    Public DestPayerDis As InsuranceDistribution = Nothing
    Public OtherPayerDis As InsuranceDistribution = Nothing
    Public ClientDis As ClientDistribution = Nothing
    Public PartyDis As List(Of PartyDistribution) = Nothing
    Public OtherPayerPaymentList As List(Of ClientTransaction) = Nothing
    Public PaperFilingType As Integer
    Public Sub New(ByVal distrib As InsuranceDistribution)
        'each distribution represents a bill to a particular company for a charge
        'it doesn't care if distribution is for a client's secondary or tertiary insurance or if client was
        'secondary or tertiary first in paperwork or combination of things
        DestPayerDis = distrib
        LoadDistribDetails()
    End Sub
    ''' <summary>
    ''' Both date bounds are inclusive, and a missing from or to date leaves that side open, so a
    ''' diagnosis with no dates matches any service date.
    ''' </summary>
    Protected Function GetClientDiagnosis(ByVal clnt As Client, ByVal dos As Date) As ClientDiagnosis
        'get the correct diagnosis for the service date, there could be
        'multiple diagnosis entered
        Dim cd = (From d In clnt.ClientDiagnosisList Where (d.ClidFromDate <= dos OrElse d.ClidFromDate Is Nothing) AndAlso _
                            (d.ClidToDate >= dos OrElse d.ClidToDate Is Nothing) _
        Order By d.ClidFromDate Select d).FirstOrDefault
        ' Nothing when no diagnosis covers the service date.
        Return cd
    End Function

    ''' <summary>
    ''' Reads everything a claim needs from the distribution: its charge, client, the diagnosis
    ''' for the service date, the billing provider (the charge's provider) and the rendering
    ''' provider (the charge's override provider, or the same), the payer's policy and company,
    ''' the billing provider's settings for each payer, the charge's other insurance distribution
    ''' with the payments made on it, and its client and party distributions.
    ''' </summary>
    Protected Sub LoadDistribDetails()
        Charge = DestPayerDis.ClientTransaction
        Client = Charge.Client
        If Charge.CtrnDate.HasValue Then ClientDiag = GetClientDiagnosis(Client, Charge.CtrnDate.Value)
        BillProv = Charge.BillRenderingProvider
        RendProv = If(Charge.OverrideProvider, BillProv)
        DestPayerPol = DestPayerDis.ClientInsurancePolicy
        DestPayer = DestPayerPol.InsuranceCompany
        If BillProv IsNot Nothing Then
            BillProvDestPayerPrefs = GetProvInsrSetting(BillProv, DestPayer)
        End If
        OtherPayerDis = (From d In Charge.Distributions.OfType(Of InsuranceDistribution)()
                         Where d.CCDiId <> DestPayerDis.CCDiId).FirstOrDefault
        If OtherPayerDis IsNot Nothing Then
            OtherPayerPol = OtherPayerDis.ClientInsurancePolicy
            OtherPayer = OtherPayerPol.InsuranceCompany
            If BillProv IsNot Nothing Then
                BillProvOthrPayerPrefs = GetProvInsrSetting(BillProv, OtherPayer)
            End If
            OtherPayerPaymentList = (From a In OtherPayerDis.PaymentAllocations Select a.ClientTransaction).ToList
        End If
        ClientDis = Charge.Distributions.OfType(Of ClientDistribution)().FirstOrDefault
        PartyDis = Charge.Distributions.OfType(Of PartyDistribution)().ToList
    End Sub

    ''' <summary>
    ''' The provider's settings for this insurer, or else its settings for all insurers.
    ''' </summary>
    Protected Function GetProvInsrSetting(ByVal prov As Provider, ByVal insr As InsuranceCompany) As ProvInsrSetting
        Dim setting As ProvInsrSetting = (From p In prov.ProvInsrSettings.OfType(Of ProvSpecInsrSettings)() Where p.InsrId = insr.InsrId).FirstOrDefault
        If setting Is Nothing Then setting = prov.ProvInsrSettings.OfType(Of ProvAllInsrSettings)().FirstOrDefault
        Return setting
    End Function
End Class
