''' <summary>
''' Holds a user's claim-filter choices: a mode enum for dates, clients, providers and primary
''' insurers, matching ID lists and a date range, and five Boolean flags. Every property is a plain
''' get/set with no validation, so the stored mode and its list or dates can disagree.
''' GenerateInClause turns one of the ID lists, or any other list, into a SQL IN fragment.
''' </summary>
Public Class FilterSettings
    ''' <summary>
    ''' The three ID lists start empty rather than Nothing, so they can be read or passed to
    ''' GenerateInClause before any setter runs.
    ''' </summary>
    Private _SelInsrIDList As New List(Of String)
    Private _SelClientIDList As New List(Of String)
    Private _SelProvIDList As New List(Of String)
    ''' <summary>
    ''' Nullable, so an unset bound can be told apart from a real date; nothing here checks that
    ''' FromDate is on or before ToDate.
    ''' </summary>
    Private _ToDate As Nullable(Of Date)
    Private _FromDate As Nullable(Of Date)
    Private _IncludUnpaidOverdue As Boolean
    Private _IncludPolicyDateCheck As Boolean
    Private _IncludPolActiveFile As Boolean
    Private _ExcludeZeroDistrib As Boolean
    Private _IncludFiledCharges As Boolean

    ''' <summary>
    ''' Until set, each choice defaults to its enum's first member: AllDates, AllClients,
    ''' AllProviders or AllInsuranceCompanies.
    ''' </summary>
    Private _choiceDates As DateOptions
    Private _choiceClients As ClientOptions
    Private _choiceProviders As ProviderOptions
    Private _choicePriInsurance As InsuranceOptions
    Public Enum DateOptions
        AllDates
        SelectedDates
    End Enum
    Public Property DatesChoice() As DateOptions
        Get
            Return _choiceDates
        End Get
        Set(ByVal Value As DateOptions)
            _choiceDates = Value
        End Set
    End Property
    Public Enum ClientOptions
        AllClients
        ActiveClientsOnly
        SelectedClients
    End Enum
    Public Property ClientsChoice() As ClientOptions
        Get
            Return _choiceClients
        End Get
        Set(ByVal Value As ClientOptions)
            _choiceClients = Value
        End Set
    End Property
    Public Enum ProviderOptions
        AllProviders
        SelectedProviders
    End Enum
    Public Property ProvidersChoice() As ProviderOptions
        Get
            Return _choiceProviders
        End Get
        Set(ByVal Value As ProviderOptions)
            _choiceProviders = Value
        End Set
    End Property
    Public Enum InsuranceOptions
        AllInsuranceCompanies
        SelectedInsuranceCompanies
    End Enum
    Public Property PriInsuranceChoice() As InsuranceOptions
        Get
            Return _choicePriInsurance
        End Get
        Set(ByVal Value As InsuranceOptions)
            _choicePriInsurance = Value
        End Set
    End Property
    Public Property SelInsrIDList() As List(Of String)
        Get
            ' The getter returns the stored list itself, not a copy, so a caller that adds to it
            ' changes this object's selection.
            Return _SelInsrIDList
        End Get
        Set(ByVal Value As List(Of String))
            ' Any list is accepted, including Nothing, which would make a later GenerateInClause
            ' call on it throw.
            _SelInsrIDList = Value
        End Set
    End Property
    Public Property SelClntIDList() As List(Of String)
        Get
            Return _SelClientIDList
        End Get
        Set(ByVal Value As List(Of String))
            _SelClientIDList = Value
        End Set
    End Property
    Public Property SelProvIDList() As List(Of String)
        Get
            Return _SelProvIDList
        End Get
        Set(ByVal Value As List(Of String))
            _SelProvIDList = Value
        End Set
    End Property
    Public Property ToDate() As Nullable(Of Date)
        Get
            Return _ToDate
        End Get
        Set(ByVal Value As Nullable(Of Date))
            _ToDate = Value
        End Set
    End Property
    Public Property FromDate() As Nullable(Of Date)
        Get
            Return _FromDate
        End Get
        Set(ByVal Value As Nullable(Of Date))
            _FromDate = Value
        End Set
    End Property
    Public Property IncludPolActiveFile() As Boolean
        Get
            Return _IncludPolActiveFile
        End Get
        Set(ByVal Value As Boolean)
            _IncludPolActiveFile = Value
        End Set
    End Property
    Public Property IncludeUnpaidOverdue() As Boolean
        Get
            Return _IncludUnpaidOverdue
        End Get
        Set(ByVal Value As Boolean)
            _IncludUnpaidOverdue = Value
        End Set
    End Property
    Public Property IncludePolicyDateCheck() As Boolean
        Get
            Return _IncludPolicyDateCheck
        End Get
        Set(ByVal Value As Boolean)
            _IncludPolicyDateCheck = Value
        End Set
    End Property
    Public Property ExcludeZeroDistrib() As Boolean
        Get
            Return _ExcludeZeroDistrib
        End Get
        Set(ByVal Value As Boolean)
            _ExcludeZeroDistrib = Value
        End Set
    End Property
    Public Property IncludFiledCharges() As Boolean
        Get
            Return _IncludFiledCharges
        End Get
        Set(ByVal Value As Boolean)
            _IncludFiledCharges = Value
        End Set
    End Property

    ''' <summary>
    ''' Each ID is appended exactly as given, with no quotes or escaping, so IDs must already be
    ''' valid SQL literals. For {"3","7"} the loop builds " IN (3, 7, " and then drops the trailing
    ''' comma and space, giving " IN (3, 7) ".
    ''' </summary>
    Public Function GenerateInClause(ByVal idList As List(Of String)) As String
        'generate a valid SQL IN clause from List of ids

        Dim iclause As String = " IN ("
        Dim item As String
        For Each item In idList
            iclause = iclause & item & ", "
        Next
        ' An empty list gives " IN (NULL) ", which in SQL matches no rows because no comparison
        ' with NULL is true. A Nothing list throws in the loop above before this check is reached.
        If idList.Count > 0 Then
            iclause = iclause.Remove(iclause.Length - 2)
        Else
            iclause = iclause & "NULL"
        End If
        iclause = iclause & ") "

        Return iclause

    End Function



End Class
