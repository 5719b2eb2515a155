''' <summary>
''' Claim is the abstract base for printable claims, carrying insurance distributions and the
''' charge-root ID. ClaimProcessResult and ClaimProcessResult0212 bundle an electronic claim with
''' paper claims of two kinds. ClaimProcessResult keeps a paper claim only when it has
''' distributions.
''' </summary>
Public MustInherit Class Claim

    ''' <summary>
    ''' Starts empty for every instance; ClaimProcessResult reads a DistributionList Count to decide
    ''' whether a paper claim is kept.
    ''' </summary>
    Public DistributionList As New List(Of FenneTor.InsuranceDistribution)
    Public ClaimRootID As Integer 'id of the chargeroot


    Public bUseCarriageReturn As Boolean
    Public MustOverride Sub Print()
End Class

Public Class ClaimProcessResult
    Public Property ElectClaim() As EClaim
        Get
            Return _eclaim
        End Get
        Set(value As EClaim)
            _eclaim = value
        End Set
    End Property
    Public Property PaperClaim() As PaperClaim
        Get
            Return pclaim
        End Get
        Set(value As PaperClaim)
            pclaim = value
        End Set
    End Property
    Public Property PaperClaim0212() As PaperClaim0212
        Get
            Return pclaim0212
        End Get
        Set(value As PaperClaim0212)
            pclaim0212 = value
        End Set
    End Property
    Private _eclaim As EClaim
    Private pclaim As PaperClaim
    Private pclaim0212 As PaperClaim0212

    ''' <summary>
    ''' Defaults to False; the constructor copies its argument onto the kept PaperClaim0212 rather
    ''' than into this field.
    ''' </summary>
    Friend sortByDestinationPayer As Boolean = False

    ''' <summary>
    ''' Parameters are untyped, so member access is late-bound; a Nothing or unsuitable argument
    ''' raises an exception that the empty Catch swallows, leaving that property Nothing.
    ''' </summary>
    Public Sub New(ByVal pclaim, ByVal eclaim, ByVal pclaim0212, Optional ByVal sortbyDestinationPayer = False)
        ElectClaim = eclaim
        Try
            ' A paper claim with no distributions is dropped, so PaperClaim stays Nothing.
            If pclaim.DistributionList.Count > 0 Then PaperClaim = pclaim
        Catch ex As Exception

        End Try

        Try
            If pclaim0212.DistributionList.Count > 0 Then
                PaperClaim0212 = pclaim0212
                PaperClaim0212.sortByDestinationPayer = sortbyDestinationPayer
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class

Public Class ClaimProcessResult0212
    Public Property ElectClaim() As EClaim
        Get
            Return _eclaim
        End Get
        Set(value As EClaim)
            _eclaim = value
        End Set
    End Property
    Public Property PaperClaim() As PaperClaim0212
        Get
            Return pclaim
        End Get
        Set(value As PaperClaim0212)
            pclaim = value
        End Set
    End Property
    Private _eclaim As EClaim
    Private pclaim As PaperClaim0212
    ''' <summary>
    ''' Unlike ClaimProcessResult, stores both arguments as given, without checking distributions.
    ''' </summary>
    Public Sub New(ByVal pclaim As Object, ByVal eclaim As Object)
        ElectClaim = eclaim
        PaperClaim = pclaim
    End Sub
End Class
