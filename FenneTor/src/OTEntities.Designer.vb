Imports System.Data.Entity
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses

Public Class OTEntities
    Inherits ObjectContext

    #Region "Constructors"

    ''' <summary>
    ''' Initializes a new OTEntities object using the connection string found in the 'OTEntities' section of the application configuration file.
    ''' </summary>
    Public Sub New()
        MyBase.New("name=OTEntities", "OTEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    ''' <summary>
    ''' Initialize a new OTEntities object.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "OTEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    ''' <summary>
    ''' Initialize a new OTEntities object.
    ''' </summary>
    Public Sub New(ByVal connection As System.Data.EntityClient.EntityConnection)
        MyBase.New(connection, "OTEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    #End Region

    #Region "ObjectSet Properties"

    ''' <summary>
    ''' There are no comments for Clients in the schema.
    ''' </summary>
    Public ReadOnly Property Clients() As ObjectSet(Of Client)
        Get
            If (Me._Clients Is Nothing) Then
                Me._Clients = MyBase.CreateObjectSet(Of Client)("Clients")
            End If
            Return Me._Clients
        End Get
    End Property
    Private _Clients As ObjectSet(Of Client)

    ''' <summary>
    ''' There are no comments for ClientTransactions in the schema.
    ''' </summary>
    Public ReadOnly Property ClientTransactions() As ObjectSet(Of ClientTransaction)
        Get
            If (Me._ClientTransactions Is Nothing) Then
                Me._ClientTransactions = MyBase.CreateObjectSet(Of ClientTransaction)("ClientTransactions")
            End If
            Return Me._ClientTransactions
        End Get
    End Property
    Private _ClientTransactions As ObjectSet(Of ClientTransaction)

    ''' <summary>
    ''' There are no comments for InsurancePolicies in the schema.
    ''' </summary>
    Public ReadOnly Property InsurancePolicies() As ObjectSet(Of InsurancePolicy)
        Get
            If (Me._InsurancePolicies Is Nothing) Then
                Me._InsurancePolicies = MyBase.CreateObjectSet(Of InsurancePolicy)("InsurancePolicies")
            End If
            Return Me._InsurancePolicies
        End Get
    End Property
    Private _InsurancePolicies As ObjectSet(Of InsurancePolicy)

    ''' <summary>
    ''' There are no comments for Distributions in the schema.
    ''' </summary>
    Public ReadOnly Property Distributions() As ObjectSet(Of Distributions)
        Get
            If (Me._Distributions Is Nothing) Then
                Me._Distributions = MyBase.CreateObjectSet(Of Distributions)("Distributions")
            End If
            Return Me._Distributions
        End Get
    End Property
    Private _Distributions As ObjectSet(Of Distributions)

    ''' <summary>
    ''' There are no comments for InsuranceCompanies in the schema.
    ''' </summary>
    Public ReadOnly Property InsuranceCompanies() As ObjectSet(Of InsuranceCompany)
        Get
            If (Me._InsuranceCompanies Is Nothing) Then
                Me._InsuranceCompanies = MyBase.CreateObjectSet(Of InsuranceCompany)("InsuranceCompanies")
            End If
            Return Me._InsuranceCompanies
        End Get
    End Property
    Private _InsuranceCompanies As ObjectSet(Of InsuranceCompany)

    ''' <summary>
    ''' There are no comments for Providers in the schema.
    ''' </summary>
    Public ReadOnly Property Providers() As ObjectSet(Of Provider)
        Get
            If (Me._Providers Is Nothing) Then
                Me._Providers = MyBase.CreateObjectSet(Of Provider)("Providers")
            End If
            Return Me._Providers
        End Get
    End Property
    Private _Providers As ObjectSet(Of Provider)

    ''' <summary>
    ''' There are no comments for TransactionCodes in the schema.
    ''' </summary>
    Public ReadOnly Property TransactionCodes() As ObjectSet(Of TransactionCode)
        Get
            If (Me._TransactionCodes Is Nothing) Then
                Me._TransactionCodes = MyBase.CreateObjectSet(Of TransactionCode)("TransactionCodes")
            End If
            Return Me._TransactionCodes
        End Get
    End Property
    Private _TransactionCodes As ObjectSet(Of TransactionCode)

    ''' <summary>
    ''' There are no comments for Companies in the schema.
    ''' </summary>
    Public ReadOnly Property Companies() As ObjectSet(Of Company)
        Get
            If (Me._Companies Is Nothing) Then
                Me._Companies = MyBase.CreateObjectSet(Of Company)("Companies")
            End If
            Return Me._Companies
        End Get
    End Property
    Private _Companies As ObjectSet(Of Company)

    ''' <summary>
    ''' There are no comments for ProvInsrSettings in the schema.
    ''' </summary>
    Public ReadOnly Property ProvInsrSettings() As ObjectSet(Of ProvInsrSetting)
        Get
            If (Me._ProvInsrSettings Is Nothing) Then
                Me._ProvInsrSettings = MyBase.CreateObjectSet(Of ProvInsrSetting)("ProvInsrSettings")
            End If
            Return Me._ProvInsrSettings
        End Get
    End Property
    Private _ProvInsrSettings As ObjectSet(Of ProvInsrSetting)

    ''' <summary>
    ''' There are no comments for ClientParties in the schema.
    ''' </summary>
    Public ReadOnly Property ClientParties() As ObjectSet(Of ClientParty)
        Get
            If (Me._ClientParties Is Nothing) Then
                Me._ClientParties = MyBase.CreateObjectSet(Of ClientParty)("ClientParties")
            End If
            Return Me._ClientParties
        End Get
    End Property
    Private _ClientParties As ObjectSet(Of ClientParty)

    ''' <summary>
    ''' There are no comments for PartyRoles in the schema.
    ''' </summary>
    Public ReadOnly Property PartyRoles() As ObjectSet(Of PartyRole)
        Get
            If (Me._PartyRoles Is Nothing) Then
                Me._PartyRoles = MyBase.CreateObjectSet(Of PartyRole)("PartyRoles")
            End If
            Return Me._PartyRoles
        End Get
    End Property
    Private _PartyRoles As ObjectSet(Of PartyRole)

    ''' <summary>
    ''' There are no comments for PlaceOfServiceCodes in the schema.
    ''' </summary>
    Public ReadOnly Property PlaceOfServiceCodes() As ObjectSet(Of PlaceOfServiceCode)
        Get
            If (Me._PlaceOfServiceCodes Is Nothing) Then
                Me._PlaceOfServiceCodes = MyBase.CreateObjectSet(Of PlaceOfServiceCode)("PlaceOfServiceCodes")
            End If
            Return Me._PlaceOfServiceCodes
        End Get
    End Property
    Private _PlaceOfServiceCodes As ObjectSet(Of PlaceOfServiceCode)

    ''' <summary>
    ''' There are no comments for TypeOfServiceCodes in the schema.
    ''' </summary>
    Public ReadOnly Property TypeOfServiceCodes() As ObjectSet(Of TypeOfServiceCode)
        Get
            If (Me._TypeOfServiceCodes Is Nothing) Then
                Me._TypeOfServiceCodes = MyBase.CreateObjectSet(Of TypeOfServiceCode)("TypeOfServiceCodes")
            End If
            Return Me._TypeOfServiceCodes
        End Get
    End Property
    Private _TypeOfServiceCodes As ObjectSet(Of TypeOfServiceCode)

    ''' <summary>
    ''' There are no comments for ProcedureCodes in the schema.
    ''' </summary>
    Public ReadOnly Property ProcedureCodes() As ObjectSet(Of ProcedureCode)
        Get
            If (Me._ProcedureCodes Is Nothing) Then
                Me._ProcedureCodes = MyBase.CreateObjectSet(Of ProcedureCode)("ProcedureCodes")
            End If
            Return Me._ProcedureCodes
        End Get
    End Property
    Private _ProcedureCodes As ObjectSet(Of ProcedureCode)

    ''' <summary>
    ''' There are no comments for ClientDiagnosi in the schema.
    ''' </summary>
    Public ReadOnly Property ClientDiagnosi() As ObjectSet(Of ClientDiagnosis)
        Get
            If (Me._ClientDiagnosi Is Nothing) Then
                Me._ClientDiagnosi = MyBase.CreateObjectSet(Of ClientDiagnosis)("ClientDiagnosi")
            End If
            Return Me._ClientDiagnosi
        End Get
    End Property
    Private _ClientDiagnosi As ObjectSet(Of ClientDiagnosis)

    ''' <summary>
    ''' There are no comments for Diagnosi in the schema.
    ''' </summary>
    Public ReadOnly Property Diagnosi() As ObjectSet(Of Diagnosis)
        Get
            If (Me._Diagnosi Is Nothing) Then
                Me._Diagnosi = MyBase.CreateObjectSet(Of Diagnosis)("Diagnosi")
            End If
            Return Me._Diagnosi
        End Get
    End Property
    Private _Diagnosi As ObjectSet(Of Diagnosis)

    ''' <summary>
    ''' There are no comments for PaymentAllocations in the schema.
    ''' </summary>
    Public ReadOnly Property PaymentAllocations() As ObjectSet(Of PaymentAllocation)
        Get
            If (Me._PaymentAllocations Is Nothing) Then
                Me._PaymentAllocations = MyBase.CreateObjectSet(Of PaymentAllocation)("PaymentAllocations")
            End If
            Return Me._PaymentAllocations
        End Get
    End Property
    Private _PaymentAllocations As ObjectSet(Of PaymentAllocation)

    ''' <summary>
    ''' There are no comments for ManagedCareContracts in the schema.
    ''' </summary>
    Public ReadOnly Property ManagedCareContracts() As ObjectSet(Of ManagedCareContract)
        Get
            If (Me._ManagedCareContracts Is Nothing) Then
                Me._ManagedCareContracts = MyBase.CreateObjectSet(Of ManagedCareContract)("ManagedCareContracts")
            End If
            Return Me._ManagedCareContracts
        End Get
    End Property
    Private _ManagedCareContracts As ObjectSet(Of ManagedCareContract)

    ''' <summary>
    ''' There are no comments for ContractProcedures in the schema.
    ''' </summary>
    Public ReadOnly Property ContractProcedures() As ObjectSet(Of ContractProcedure)
        Get
            If (Me._ContractProcedures Is Nothing) Then
                Me._ContractProcedures = MyBase.CreateObjectSet(Of ContractProcedure)("ContractProcedures")
            End If
            Return Me._ContractProcedures
        End Get
    End Property
    Private _ContractProcedures As ObjectSet(Of ContractProcedure)

    ''' <summary>
    ''' There are no comments for HCFAFields in the schema.
    ''' </summary>
    Public ReadOnly Property HCFAFields() As ObjectSet(Of HCFAField)
        Get
            If (Me._HCFAFields Is Nothing) Then
                Me._HCFAFields = MyBase.CreateObjectSet(Of HCFAField)("HCFAFields")
            End If
            Return Me._HCFAFields
        End Get
    End Property
    Private _HCFAFields As ObjectSet(Of HCFAField)

    ''' <summary>
    ''' There are no comments for InsrHCFAOverrides in the schema.
    ''' </summary>
    Public ReadOnly Property InsrHCFAOverrides() As ObjectSet(Of InsrHCFAOverride)
        Get
            If (Me._InsrHCFAOverrides Is Nothing) Then
                Me._InsrHCFAOverrides = MyBase.CreateObjectSet(Of InsrHCFAOverride)("InsrHCFAOverrides")
            End If
            Return Me._InsrHCFAOverrides
        End Get
    End Property
    Private _InsrHCFAOverrides As ObjectSet(Of InsrHCFAOverride)

    ''' <summary>
    ''' There are no comments for FirstInsurancePayments in the schema.
    ''' </summary>
    Public ReadOnly Property FirstInsurancePayments() As ObjectSet(Of FirstInsurancePayment)
        Get
            If (Me._FirstInsurancePayments Is Nothing) Then
                Me._FirstInsurancePayments = MyBase.CreateObjectSet(Of FirstInsurancePayment)("FirstInsurancePayments")
            End If
            Return Me._FirstInsurancePayments
        End Get
    End Property
    Private _FirstInsurancePayments As ObjectSet(Of FirstInsurancePayment)

    #End Region
    #Region "AddTo Methods"

    ''' <summary>
    ''' Deprecated Method for adding a new object to the Clients EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToClients(ByVal client As Client)
        MyBase.AddObject("Clients", client)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ClientTransactions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToClientTransactions(ByVal clientTransaction As ClientTransaction)
        MyBase.AddObject("ClientTransactions", clientTransaction)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the InsurancePolicies EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToInsurancePolicies(ByVal insurancePolicy As InsurancePolicy)
        MyBase.AddObject("InsurancePolicies", insurancePolicy)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the Distributions EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDistributions(ByVal distributions As Distributions)
        MyBase.AddObject("Distributions", distributions)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the InsuranceCompanies EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToInsuranceCompanies(ByVal insuranceCompany As InsuranceCompany)
        MyBase.AddObject("InsuranceCompanies", insuranceCompany)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the Providers EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProviders(ByVal provider As Provider)
        MyBase.AddObject("Providers", provider)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the TransactionCodes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToTransactionCodes(ByVal transactionCode As TransactionCode)
        MyBase.AddObject("TransactionCodes", transactionCode)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the Companies EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToCompanies(ByVal company As Company)
        MyBase.AddObject("Companies", company)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ProvInsrSettings EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProvInsrSettings(ByVal provInsrSetting As ProvInsrSetting)
        MyBase.AddObject("ProvInsrSettings", provInsrSetting)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ClientParties EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToClientParties(ByVal clientParty As ClientParty)
        MyBase.AddObject("ClientParties", clientParty)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PartyRoles EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPartyRoles(ByVal partyRole As PartyRole)
        MyBase.AddObject("PartyRoles", partyRole)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PlaceOfServiceCodes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPlaceOfServiceCodes(ByVal placeOfServiceCode As PlaceOfServiceCode)
        MyBase.AddObject("PlaceOfServiceCodes", placeOfServiceCode)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the TypeOfServiceCodes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToTypeOfServiceCodes(ByVal typeOfServiceCode As TypeOfServiceCode)
        MyBase.AddObject("TypeOfServiceCodes", typeOfServiceCode)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ProcedureCodes EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToProcedureCodes(ByVal procedureCode As ProcedureCode)
        MyBase.AddObject("ProcedureCodes", procedureCode)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ClientDiagnosi EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToClientDiagnosi(ByVal clientDiagnosis As ClientDiagnosis)
        MyBase.AddObject("ClientDiagnosi", clientDiagnosis)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the Diagnosi EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToDiagnosi(ByVal diagnosis As Diagnosis)
        MyBase.AddObject("Diagnosi", diagnosis)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the PaymentAllocations EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToPaymentAllocations(ByVal paymentAllocation As PaymentAllocation)
        MyBase.AddObject("PaymentAllocations", paymentAllocation)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ManagedCareContracts EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToManagedCareContracts(ByVal managedCareContract As ManagedCareContract)
        MyBase.AddObject("ManagedCareContracts", managedCareContract)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the ContractProcedures EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToContractProcedures(ByVal contractProcedure As ContractProcedure)
        MyBase.AddObject("ContractProcedures", contractProcedure)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the HCFAFields EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToHCFAFields(ByVal hCFAField As HCFAField)
        MyBase.AddObject("HCFAFields", hCFAField)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the InsrHCFAOverrides EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToInsrHCFAOverrides(ByVal insrHCFAOverride As InsrHCFAOverride)
        MyBase.AddObject("InsrHCFAOverrides", insrHCFAOverride)
    End Sub
    ''' <summary>
    ''' Deprecated Method for adding a new object to the FirstInsurancePayments EntitySet. Consider using the .Add method of the associated ObjectSet(Of T) property instead.
    ''' </summary>
    Public Sub AddToFirstInsurancePayments(ByVal firstInsurancePayment As FirstInsurancePayment)
        MyBase.AddObject("FirstInsurancePayments", firstInsurancePayment)
    End Sub

    #End Region
    #Region "Function Imports"
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <param name="ctrnID">No Metadata Documentation available.</param>
    Public Function ERACharges(ByVal ctrnID As Nullable(Of Global.System.Int32)) As ObjectResult(Of ERACharges_Result1)

        Dim ctrnIDParameter As ObjectParameter
        If ctrnID.HasValue Then
            ctrnIDParameter = New ObjectParameter("ctrnID", ctrnID)
        Else
            ctrnIDParameter = New ObjectParameter("ctrnID", GetType(Global.System.Int32))
        End If

        Return MyBase.ExecuteFunction(Of ERACharges_Result1)("ERACharges", ctrnIDParameter)
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <param name="clntID">No Metadata Documentation available.</param>
    ''' <param name="userID">No Metadata Documentation available.</param>
    Public Function CalcPartyBalances(ByVal clntID As Nullable(Of Global.System.Int32), ByVal userID As Nullable(Of Global.System.Int32)) As Integer

        Dim clntIDParameter As ObjectParameter
        If clntID.HasValue Then
            clntIDParameter = New ObjectParameter("ClntID", clntID)
        Else
            clntIDParameter = New ObjectParameter("ClntID", GetType(Global.System.Int32))
        End If

        Dim userIDParameter As ObjectParameter
        If userID.HasValue Then
            userIDParameter = New ObjectParameter("UserID", userID)
        Else
            userIDParameter = New ObjectParameter("UserID", GetType(Global.System.Int32))
        End If

        Return MyBase.ExecuteFunction("CalcPartyBalances", clntIDParameter, userIDParameter)
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <param name="currentSCharge">No Metadata Documentation available.</param>
    ''' <param name="newSCharge">No Metadata Documentation available.</param>
    Public Function sp_UpdateStandardCharges(ByVal currentSCharge As String, ByVal newSCharge As String) As ObjectResult(Of sp_UpdateStandardCharges_Result)

        Dim currentSChargeParameter As ObjectParameter
        If currentSCharge IsNot Nothing Then
            currentSChargeParameter = New ObjectParameter("CurrentSCharge", currentSCharge)
        Else
            currentSChargeParameter = New ObjectParameter("CurrentSCharge", GetType(String))
        End If

        Dim newSChargeParameter As ObjectParameter
        If newSCharge IsNot Nothing Then
            newSChargeParameter = New ObjectParameter("NewSCharge", newSCharge)
        Else
            newSChargeParameter = New ObjectParameter("NewSCharge", GetType(String))
        End If

        Return MyBase.ExecuteFunction(Of sp_UpdateStandardCharges_Result)("sp_UpdateStandardCharges", currentSChargeParameter, newSChargeParameter)
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    ''' <param name="currentTranId">No Metadata Documentation available.</param>
    ''' <param name="newTranId">No Metadata Documentation available.</param>
    ''' <param name="startDate">No Metadata Documentation available.</param>
    ''' <param name="endDate">No Metadata Documentation available.</param>
    Public Function sp_UpdateApptChargeType(ByVal currentTranId As Nullable(Of Global.System.Int32), ByVal newTranId As Nullable(Of Global.System.Int32), ByVal startDate As Nullable(Of Global.System.DateTime), ByVal endDate As Nullable(Of Global.System.DateTime)) As ObjectResult(Of sp_UpdateApptChargeType_Result)

        Dim currentTranIdParameter As ObjectParameter
        If currentTranId.HasValue Then
            currentTranIdParameter = New ObjectParameter("CurrentTranId", currentTranId)
        Else
            currentTranIdParameter = New ObjectParameter("CurrentTranId", GetType(Global.System.Int32))
        End If

        Dim newTranIdParameter As ObjectParameter
        If newTranId.HasValue Then
            newTranIdParameter = New ObjectParameter("NewTranId", newTranId)
        Else
            newTranIdParameter = New ObjectParameter("NewTranId", GetType(Global.System.Int32))
        End If

        Dim startDateParameter As ObjectParameter
        If startDate.HasValue Then
            startDateParameter = New ObjectParameter("StartDate", startDate)
        Else
            startDateParameter = New ObjectParameter("StartDate", GetType(Global.System.DateTime))
        End If

        Dim endDateParameter As ObjectParameter
        If endDate.HasValue Then
            endDateParameter = New ObjectParameter("EndDate", endDate)
        Else
            endDateParameter = New ObjectParameter("EndDate", GetType(Global.System.DateTime))
        End If

        Return MyBase.ExecuteFunction(Of sp_UpdateApptChargeType_Result)("sp_UpdateApptChargeType", currentTranIdParameter, newTranIdParameter, startDateParameter, endDateParameter)
    End Function

    #End Region
End Class
