Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityType(NamespaceName:="OTModel", Name:="ClientDistribution")> _
<Serializable()> _
<DataContract(IsReference:=True)> _
Public Class ClientDistribution
    Inherits Distributions
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new ClientDistribution object.
    ''' </summary>
    ''' <param name="cCDiId">Initial value of CCDiId.</param>
    ''' <param name="ctrnId">Initial value of CtrnId.</param>
    Public Shared Function CreateClientDistribution(cCDiId As Integer, ctrnId As Integer) As ClientDistribution
        ' Only the two identifiers are set here. Every other member, including those inherited
        ' from Distributions, keeps its type default until assigned, so callers must fill any
        ' further required values before saving.
        Dim newClientDistribution As New ClientDistribution()
        newClientDistribution.CCDiId = cCDiId
        newClientDistribution.CtrnId = ctrnId
        Return newClientDistribution
    End Function

    #End Region
End Class
