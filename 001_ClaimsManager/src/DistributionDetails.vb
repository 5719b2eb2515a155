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
End Class
