''' <summary>
''' Base report built on a DevExpress XtraReport that stores the user's filter choices and fills its
''' own DataSet from them. The choices are date strings, ID lists, option enums, and tab, sort and
''' charge flags, all set through plain properties. GetReportData drives the flow: it runs the title
''' and date-header hooks, then the parent and child SQL hooks, then builds an empty DataSet of the
''' current data source's type and has DAL load it. The choices must be set before GetReportData is
''' called, and any hooks that build SQL must fill ParentSQLStatement, ChildSQLStatement and
''' SQLParameters. GenerateInClause turns an ID list into SQL IN text for those hooks.
''' </summary>
Public Class Report
    Inherits DevExpress.XtraReports.UI.XtraReport
    Private _reportInternalName As String
    ''' <summary>
    ''' Both SQL statements start as empty strings, so if no override sets them, LoadTable receives
    ''' "" rather than Nothing.
    ''' </summary>
    Private _parentSqlStatement As String = ""
    Private _childSqlStatement As String = ""
    Private _datasetType As String = Nothing
    ''' <summary>
    ''' Remembers the type of the last non-null DataSource. GetReportData may set DataSource to
    ''' Nothing, and a later call then rebuilds from this type. If DataSource is Nothing on the very
    ''' first call, this stays Nothing and Activator.CreateInstance throws.
    ''' </summary>
    Private _dataSourceType As Type = Nothing

    Private _reportTitle As String = ""
    Private _showBasicTab As Boolean
    Private _showAdvancedTab As Boolean
    Private _showClientsTab As Boolean
    Private _showProvidersTab As Boolean
    Private _showInsuranceCompanyTab As Boolean
    Private _showActionsTab As Boolean
    Private _showUsersTab As Boolean

    Private _showGrpReportTitle As Boolean
    Private _showGrpDateRangeSelection As Boolean

    ''' <summary>
    ''' Dates are kept as text exactly as given, with no parsing or range check here.
    ''' </summary>
    Private _dateFrom As String = ""
    Private _dateTo As String = ""

    ''' <summary>
    ''' The ID lists start empty, not Nothing. An untouched list passed to GenerateInClause yields "
    ''' IN (NULL) " rather than an error.
    ''' </summary>
    Private _colClientID As New List(Of String)
    Private _colProviderID As New List(Of String)
    Private _colInsuranceCompanyID As New List(Of String)
    Private _colActionsID As New List(Of String)
    Private _colUserID As New List(Of String)

    ''' <summary>
    ''' Unset enum fields hold 0, so the defaults are AllActiveClients, AllProviders,
    ''' AllInsuranceCompanies, AllActions and AllUsers.
    ''' </summary>
    Private _selectedClients As ClientOptions
    Private _selectedProviders As ProviderOptions
    Private _selectedInsCompanies As InsCompanyOptions
    Private _selectedActions As ActionOptions
    Private _selectedUsers As UserOptions

    Private _showClientNotesField As Boolean
    Private _showChargeDateFiledOptions As Boolean
    Private _chargesToInclude As String = ""
    Private _showExcludeBilledChargesField As Boolean
    Private _ExcludeBilledCharges As Boolean
    Private _showSortOrder As Boolean
    Private _isOrderAscending As Boolean
    ''' <summary>
    ''' Created once and exposed read-only, so the same dictionary lives for the whole report.
    ''' Nothing in this class clears it between GetReportData calls.
    ''' </summary>
    Private _sqlParameters As New Dictionary(Of String, Object)

    ''' <summary>
    ''' The report classes name these choices under other names too; each alias keeps its value.
    ''' </summary>
    Public Enum ClientOptions
        ''' <summary>
        ''' The base members are numbered 0 to 3 in order. Each alias shares one of those numbers,
        ''' so Active = AllActiveClients is True. ToString on such a value may return any of the
        ''' names that share it.
        ''' </summary>
        AllActiveClients
        AllInactiveClients
        AllClients
        AllSelectedClients
        ActiveClients = AllActiveClients
        ActiveOnly = AllActiveClients
        ActiveClientsOnly = AllActiveClients
        Active = AllActiveClients
        InactiveClients = AllInactiveClients
        InactiveOnly = AllInactiveClients
        InactiveClientsOnly = AllInactiveClients
        Inactive = AllInactiveClients
        ''' <summary>
        ''' All_Inclusive_Inactive has the value of AllInactiveClients (1), not AllClients (2).
        ''' </summary>
        All_Inclusive_Inactive = AllInactiveClients
        All = AllClients
        All_Inclusive = AllClients
        UseGroupSel = AllSelectedClients
        Only = AllSelectedClients
        SelectedClients = AllSelectedClients
        SpecificClients = AllSelectedClients
        Custom = AllSelectedClients
    End Enum

    ''' <summary>
    ''' AllProviders is 0 and AllSelectedProviders is 1.
    ''' </summary>
    Public Enum ProviderOptions
        AllProviders
        AllSelectedProviders
        All_Inclusive = AllProviders
        ''' <summary>
        ''' Omit has the same value as AllProviders, so a test for AllProviders also matches Omit.
        ''' </summary>
        Omit = AllProviders
        Only = AllSelectedProviders
        SelectedProviders = AllSelectedProviders
        SpecificProviders = AllSelectedProviders
        Custom = AllSelectedProviders
    End Enum

    Public Enum InsCompanyOptions
        AllInsuranceCompanies
        AllSelectedInsuranceCompanies
        All = AllInsuranceCompanies
        All_Inclusive = AllInsuranceCompanies
        AllInsuranceCompenies = AllInsuranceCompanies
        AllInsCompanies = AllInsuranceCompanies
        AllIns = AllInsuranceCompanies
        ''' <summary>
        ''' Omit has the same value as AllInsuranceCompanies (0), while Individual below has the
        ''' selected value (1).
        ''' </summary>
        Omit = AllInsuranceCompanies
        Individual = AllSelectedInsuranceCompanies
        Only = AllSelectedInsuranceCompanies
        SelectedInsuranceCompenies = AllSelectedInsuranceCompanies
        SelectedInsCompanies = AllSelectedInsuranceCompanies
        Selected = AllSelectedInsuranceCompanies
        SpecificIns = AllSelectedInsuranceCompanies
        Custom = AllSelectedInsuranceCompanies
    End Enum

    Public Enum ActionOptions
        AllActions
        AllSelectedActions
        All_Inclusive = AllActions
        All = AllActions
        Only = AllSelectedActions
        SelectedActions = AllSelectedActions
    End Enum

    ''' <summary>
    ''' Has no aliases: AllUsers is 0 and AllSelectedUsers is 1.
    ''' </summary>
    Public Enum UserOptions
        AllUsers
        AllSelectedUsers
    End Enum

    Public Property ReportInternalName() As String
        Get
            Return Me._reportInternalName
        End Get
        Set(ByVal Value As String)
            Me._reportInternalName = Value
        End Set
    End Property

    Public Property DataSetType() As String
        Get
            Return Me._datasetType
        End Get
        Set(ByVal value As String)
            Me._datasetType = value
        End Set
    End Property

    Public Property ParentSQLStatement() As String
        Get
            Return Me._parentSqlStatement
        End Get
        Set(ByVal Value As String)
            Me._parentSqlStatement = Value
        End Set
    End Property

    Public Property ChildSQLStatement() As String
        Get
            Return Me._childSqlStatement
        End Get
        Set(ByVal Value As String)
            Me._childSqlStatement = Value
        End Set
    End Property

    Public Property SelectedClients() As ClientOptions
        Get
            Return Me._selectedClients
        End Get
        Set(ByVal Value As ClientOptions)
            Me._selectedClients = Value
        End Set
    End Property

    Public Property SelectedProviders() As ProviderOptions
        Get
            Return Me._selectedProviders
        End Get
        Set(ByVal Value As ProviderOptions)
            Me._selectedProviders = Value
        End Set
    End Property

    Public Property SelectedInsCompanies() As InsCompanyOptions
        Get
            Return Me._selectedInsCompanies
        End Get
        Set(ByVal Value As InsCompanyOptions)
            Me._selectedInsCompanies = Value
        End Set
    End Property

    Public Property SelectedActions() As ActionOptions
        Get
            Return Me._selectedActions
        End Get
        Set(ByVal Value As ActionOptions)
            Me._selectedActions = Value
        End Set
    End Property

    Public Property SelectedUsers() As UserOptions
        Get
            Return Me._selectedUsers
        End Get
        Set(ByVal Value As UserOptions)
            Me._selectedUsers = Value
        End Set
    End Property

    Public Property ReportTitle() As String
        Get
            Return Me._reportTitle
        End Get
        Set(ByVal Value As String)
            Me._reportTitle = Value
        End Set
    End Property

    Public Property ShowBasicTab() As Boolean
        Get
            Return Me._showBasicTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showBasicTab = Value
        End Set
    End Property

    Public Property ShowAdvancedTab() As Boolean
        Get
            Return Me._showAdvancedTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showAdvancedTab = Value
        End Set
    End Property

    Public Property ShowClientsTab() As Boolean
        Get
            Return Me._showClientsTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showClientsTab = Value
        End Set
    End Property

    Public Property ShowProvidersTab() As Boolean
        Get
            Return Me._showProvidersTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showProvidersTab = Value
        End Set
    End Property

    Public Property ShowInsuranceCompanyTab() As Boolean
        Get
            Return Me._showInsuranceCompanyTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showInsuranceCompanyTab = Value
        End Set
    End Property

    Public Property ShowActionsTab() As Boolean
        Get
            Return Me._showActionsTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showActionsTab = Value
        End Set
    End Property

    Public Property ShowUsersTab() As Boolean
        Get
            Return Me._showUsersTab
        End Get
        Set(ByVal Value As Boolean)
            Me._showUsersTab = Value
        End Set
    End Property

    Public Property ShowGrpReportTitle() As Boolean
        Get
            Return Me._showGrpReportTitle
        End Get
        Set(ByVal Value As Boolean)
            Me._showGrpReportTitle = Value
        End Set
    End Property

    Public Property ShowGrpDateRangeSelection() As Boolean
        Get
            Return Me._showGrpDateRangeSelection
        End Get
        Set(ByVal Value As Boolean)
            Me._showGrpDateRangeSelection = Value
        End Set
    End Property

    Public Property DateFrom() As String
        Get
            Return Me._dateFrom
        End Get
        Set(ByVal Value As String)
            Me._dateFrom = Value
        End Set
    End Property

    Public Property DateTo() As String
        Get
            Return Me._dateTo
        End Get
        Set(ByVal Value As String)
            Me._dateTo = Value
        End Set
    End Property

    Public Property ColClientID() As List(Of String)
        Get
            Return Me._colClientID
        End Get
        Set(ByVal Value As List(Of String))
            ' Replaces the list reference itself. Setting Nothing makes a later GenerateInClause
            ' on this list throw in its For Each.
            Me._colClientID = Value
        End Set
    End Property

    Public Property ColProviderID() As List(Of String)
        Get
            Return Me._colProviderID
        End Get
        Set(ByVal Value As List(Of String))
            Me._colProviderID = Value
        End Set
    End Property

    Public Property ColInsuranceCompanyID() As List(Of String)
        Get
            Return Me._colInsuranceCompanyID
        End Get
        Set(ByVal Value As List(Of String))
            Me._colInsuranceCompanyID = Value
        End Set
    End Property

    Public Property ColActionsID() As List(Of String)
        Get
            Return Me._colActionsID
        End Get
        Set(ByVal Value As List(Of String))
            Me._colActionsID = Value
        End Set
    End Property

    Public Property ColUserID() As List(Of String)
        Get
            Return Me._colUserID
        End Get
        Set(ByVal Value As List(Of String))
            Me._colUserID = Value
        End Set
    End Property

    Public Property ShowClientNotesField() As Boolean
        Get
            Return Me._showClientNotesField
        End Get
        Set(ByVal Value As Boolean)
            Me._showClientNotesField = Value
        End Set
    End Property

    Public Property ShowChargeDateFiledOptions() As Boolean
        Get
            Return Me._showChargeDateFiledOptions
        End Get
        Set(ByVal Value As Boolean)
            Me._showChargeDateFiledOptions = Value
        End Set
    End Property

    Public Property ChargesToInclude() As String
        Get
            Return Me._chargesToInclude
        End Get
        Set(ByVal Value As String)
            Me._chargesToInclude = Value
        End Set
    End Property

    Public Property ShowExcludeBilledChargesField() As Boolean
        Get
            Return Me._showExcludeBilledChargesField
        End Get
        Set(ByVal Value As Boolean)
            Me._showExcludeBilledChargesField = Value
        End Set
    End Property

    Public Property ExcludeBilledCharges() As Boolean
        Get
            Return Me._ExcludeBilledCharges
        End Get
        Set(ByVal Value As Boolean)
            Me._ExcludeBilledCharges = Value
        End Set
    End Property

    Public Property ShowSortOrder() As Boolean
        Get
            Return Me._showSortOrder
        End Get
        Set(ByVal Value As Boolean)
            Me._showSortOrder = Value
        End Set
    End Property

    Public Property IsOrderAscending() As Boolean
        Get
            Return Me._isOrderAscending
        End Get
        Set(ByVal Value As Boolean)
            Me._isOrderAscending = Value
        End Set
    End Property

    ''' <summary>
    ''' Values that the parent and child SQL name as @parameters, by name without the @.
    ''' </summary>
    Public ReadOnly Property SQLParameters() As Dictionary(Of String, Object)
        Get
            Return Me._sqlParameters
        End Get
    End Property

    Sub New()
        MyBase.New()
        ' Turns off the DevExpress printing warnings shown for this report.
        ShowPrintingWarnings = False
    End Sub

    ''' <summary>
    ''' Callers must set the filter properties first. This method creates the SQL, loads a fresh
    ''' DataSet and then either attaches it or clears DataSource when the report's table has no
    ''' rows.
    ''' </summary>
    Public Overridable Sub GetReportData()

        Dim myDAL As New DAL
        Dim datasetObject As DataSet

        ' The order matters: controls first, then parent SQL, then child SQL, so both statements
        ' are in place before LoadTable reads them.
        SetReportControls()
        GenerateParentSQL()
        GenerateChildSQL()

        '' create a copy of the existing DataSet without data
        If Me.DataSource IsNot Nothing Then _dataSourceType = Me.DataSource.GetType()
        ' Creates a new, empty instance of the typed DataSet, so its schema and relations come
        ' with it but no rows. The type needs a public parameterless constructor.
        datasetObject = CType(Activator.CreateInstance(_dataSourceType), DataSet)

        ' With several tables, data is loaded only when there is exactly one relation. With zero
        ' or several relations nothing is loaded, the tables stay empty and DataSource ends up
        ' Nothing.
        If datasetObject.Tables.Count > 1 Then
            If datasetObject.Relations.Count = 1 Then
                Dim dr As DataRelation
                dr = datasetObject.Relations(0)
                ' Parent rows are loaded before child rows, and both statements share the same
                ' parameter dictionary.
                myDAL.LoadTable(ParentSQLStatement, dr.ParentTable, SQLParameters)
                myDAL.LoadTable(ChildSQLStatement, dr.ChildTable, SQLParameters)
            Else
            End If
        Else
            ' With one table only the parent SQL is run; ChildSQLStatement is ignored.
            myDAL.LoadTable(ParentSQLStatement, datasetObject.Tables(0), SQLParameters)
        End If
        '' if there is no data show nothing (the report's own table, its DataMember, holds the rows it lists)
        If datasetObject.Tables(Me.DataMember).Rows.Count > 0 Then
            Me.DataSource = datasetObject
        Else
            ' Clearing DataSource keeps _dataSourceType, so the next call can still rebuild the
            ' DataSet.
            Me.DataSource = Nothing
        End If
    End Sub

    Public Sub GetReportInfo()

    End Sub

    ''' <summary>
    ''' Runs the title hook and then the date-header hook; both do nothing in this class.
    ''' </summary>
    Sub SetReportControls()
        SetReportTitle()
        SetDateRangeHeader()
    End Sub

    Public Overridable Sub SetReportTitle()

    End Sub

    Public Overridable Sub SetDateRangeHeader()

    End Sub

    ''' <summary>
    ''' An overridable hook that does nothing in this class, so ParentSQLStatement keeps its ""
    ''' default unless something else sets it.
    ''' </summary>
    Public Overridable Sub GenerateParentSQL()

    End Sub

    Public Overridable Sub GenerateChildSQL()

    End Sub

    ''' <summary>
    ''' Builds text for a SQL IN condition with leading and trailing spaces. For example, ["3","7"]
    ''' gives " IN (3, 7) ". IDs are inserted verbatim, so each must already be valid SQL literal
    ''' text, with quotes if the column is textual.
    ''' </summary>
    Public Function GenerateInClause(ByVal idList As List(Of String)) As String
        Dim selectClause As String
        selectClause = " IN ("

        Dim tempID As String
        For Each tempID In idList
            selectClause = selectClause & tempID & ", "
        Next
        If idList.Count > 0 Then
            ' Cuts the trailing ", " (two characters) left after the last ID.
            selectClause = selectClause.Remove(selectClause.Length - 2)
        Else
            ' An empty list becomes " IN (NULL) ", which keeps the SQL valid while matching no
            ' row, since a comparison with NULL is never true.
            selectClause = selectClause & "NULL"
        End If
        selectClause = selectClause & ") "
        Return selectClause
    End Function

    ''' <summary>
    ''' An overridable hook that does nothing in this class.
    ''' </summary>
    Public Overridable Sub LoadProperties()

    End Sub

End Class
