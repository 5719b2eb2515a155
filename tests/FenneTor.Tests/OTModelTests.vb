Imports Xunit

''' <summary>
''' The FenneTor contexts against the stand-in: graphs saved and read back through their
''' navigation properties, and the function imports the programs call.
''' </summary>
Public Class OTModelTests
    Implements IClassFixture(Of ModelDatabase)

    ''' <summary>
    ''' One ModelDatabase instance is shared by every test in this class. That is why each test
    ''' queries by the ids it saved rather than counting whole tables.
    ''' </summary>
    Private ReadOnly _db As ModelDatabase

    Public Sub New(ByVal db As ModelDatabase)
        _db = db
    End Sub

    ''' <summary>
    ''' Returns a new context on the "OTModel" connection. The tests open a second one to read back,
    ''' so values come from the database rather than from the first context's cached objects.
    ''' </summary>
    Private Function NewOTEntities() As OTEntities
        Return New OTEntities(_db.EntityConnection("OTModel"))
    End Function

    ''' <summary>
    ''' Saves a client with its provider, policy, insurer, managed-care contract, a charge with its
    ''' insurance distribution and the payment allocated to it, and a client distribution. FenneTor
    ''' maps by convention, so each entity joins the context before its navigations are set.
    ''' </summary>
    Private Function SaveClient(ByVal ctx As OTEntities, ByVal strLastName As String) As Client
        ' Each Create method gets 0 for the key, and the key the database assigns is read after
        ' SaveChanges. The provider is saved first because its ProvId is needed by
        ' Client.CreateClient and the policy.
        Dim prov As Provider = Provider.CreateProvider(0)
        prov.ProvLastName = "Lane"
        ctx.AddToProviders(prov)
        ctx.SaveChanges()

        Dim clnt As Client = Client.CreateClient(0, prov.ProvId)
        clnt.ClntFirstName = "Ann"
        clnt.ClntLastName = strLastName
        ctx.AddToClients(clnt)
        Dim insr As InsuranceCompany = InsuranceCompany.CreateInsuranceCompany(0)
        insr.InsrName = "Acme Health"
        ctx.AddToInsuranceCompanies(insr)
        Dim pol As InsurancePolicy = InsurancePolicy.CreateInsurancePolicy(0, 0, 0, prov.ProvId, 1, "P")
        ctx.AddToInsurancePolicies(pol)
        pol.Client = clnt
        pol.InsuranceCompany = insr
        Dim care As ManagedCareContract = ManagedCareContract.CreateManagedCareContract(0)
        care.CareVisitsAuthorized = 10
        ' Holds the provider id followed by a bar. A ProvId of 5, for example, gives "5|".
        care.CareCommaDelimProvIds = prov.ProvId & "|"
        ctx.AddToManagedCareContracts(care)
        care.InsurancePolicy = pol
        Dim proc As ProcedureCode = ProcedureCode.CreateProcedureCode(0)
        proc.ProcCode = "97110"
        ctx.AddToProcedureCodes(proc)
        Dim copr As ContractProcedure = ContractProcedure.CreateContractProcedure(0)
        ctx.AddToContractProcedures(copr)
        copr.ManagedCareContract = care
        copr.ProcedureCode = proc
        Dim code As TransactionCode = TransactionCode.CreateTransactionCode(0, "Therapy")
        ctx.AddToTransactionCodes(code)
        code.ProcedureCode = proc

        ' Status "C" marks the charge and "P" (further down) the payment. The read-back test tells
        ' the two transactions apart by this status.
        Dim charge As ClientTransaction = ClientTransaction.CreateClientTransaction(0, "C")
        ctx.AddToClientTransactions(charge)
        charge.Client = clnt
        charge.TransactionCode = code
        charge.BillRenderingProvider = prov
        ' The charge is 80. Its insurance distribution is due 50 and its client distribution 30,
        ' of which 10 is paid. These figures are what the balance test's expected 80 and 20 come
        ' from.
        charge.CtrnAmount = 80D
        charge.CtrnSumOfCCDIAmountDue = 80D
        Dim insDist As InsuranceDistribution = InsuranceDistribution.CreateInsuranceDistribution(0, 0)
        ' Both distribution kinds go into the same Distributions set. On read they are told apart
        ' with OfType.
        ctx.AddToDistributions(insDist)
        insDist.ClientTransaction = charge
        insDist.ClientInsurancePolicy = pol
        insDist.CCDiNetDue = 50D
        Dim clientDist As ClientDistribution = ClientDistribution.CreateClientDistribution(0, 0)
        ctx.AddToDistributions(clientDist)
        clientDist.ClientTransaction = charge
        clientDist.CCDiNetDue = 30D
        clientDist.CCDiAmountPaid = 10D
        Dim payment As ClientTransaction = ClientTransaction.CreateClientTransaction(0, "P")
        ctx.AddToClientTransactions(payment)
        payment.Client = clnt
        payment.CtrnDate = New Date(2024, 3, 5)
        Dim alloc As PaymentAllocation = PaymentAllocation.CreatePaymentAllocation(0, 0, 0)
        ctx.AddToPaymentAllocations(alloc)
        ' The allocation links the payment to the insurance distribution. The read-back follows it
        ' from the distribution to the payment, and also through FirstInsurancePayment.
        alloc.Disribution = insDist
        alloc.ClientTransaction = payment
        ' A single SaveChanges writes everything added since the provider was saved.
        ctx.SaveChanges()
        Return clnt
    End Function

    <Fact>
    Public Sub OTEntities_SavesClientGraphAndReadsItBackThroughNavigations()
        Dim intClntId As Integer
        Using ctx As OTEntities = NewOTEntities()
            ' Only the id leaves the first context, so the second context has to load the whole
            ' graph from the database.
            intClntId = SaveClient(ctx, "Bell").ClntId
        End Using

        Using ctx As OTEntities = NewOTEntities()
            Dim clnt As Client = ctx.Clients.Where(Function(c) c.ClntId = intClntId).Single()
            Dim pol As InsurancePolicy = clnt.InsurancePolicies.Single()
            Assert.Equal("Acme Health", pol.InsuranceCompany.InsrName)
            Dim care As ManagedCareContract = pol.ManagedCareContracts.Single()
            Assert.Equal(10.0, care.CareVisitsAuthorized)
            Assert.Equal("97110", care.ContractProcedures.Single().ProcedureCode.ProcCode)

            Dim charge As ClientTransaction = clnt.ClientTransactions.Single(Function(t) t.CtrnStatus = "C")
            Assert.Equal("Lane", charge.BillRenderingProvider.ProvLastName)
            Assert.Equal("97110", charge.TransactionCode.ProcedureCode.ProcCode)
            ' Two distributions are expected: the insurance one and the client one.
            Assert.Equal(2, charge.Distributions.Count)
            Dim insDist As InsuranceDistribution = charge.Distributions.OfType(Of InsuranceDistribution)().Single()
            ' Assert.Same requires the context to hand out one object for the policy, whether it
            ' is reached from the client or from the distribution.
            Assert.Same(pol, insDist.ClientInsurancePolicy)
            Assert.Equal("P", insDist.PaymentAllocations.Single().ClientTransaction.CtrnStatus)
            ' FirstInsurancePayment's CtrnInsrPaidPrimeDate must equal the CtrnDate set on the
            ' payment in SaveClient.
            Assert.Equal(New Date(2024, 3, 5), insDist.FirstInsurancePayment.CtrnInsrPaidPrimeDate.Value)
            Assert.Equal(30D, charge.Distributions.OfType(Of ClientDistribution)().Single().CCDiNetDue.Value)

            ' An update and a delete save too.
            care.CareVisitsUsed = 4
            ' The contract procedure is deleted through the context in the same save as the
            ' CareVisitsUsed change. The third context then sees both.
            ctx.DeleteObject(care.ContractProcedures.Single())
            ctx.SaveChanges()
        End Using

        Using ctx As OTEntities = NewOTEntities()
            ' Finds the contract through its policy's ClntId, because the contract holds no client
            ' key of its own here.
            Dim care As ManagedCareContract = ctx.ManagedCareContracts.Where(Function(m) m.InsurancePolicy.ClntId = intClntId).Single()
            Assert.Equal(4.0, care.CareVisitsUsed)
            Assert.Empty(care.ContractProcedures)
        End Using
    End Sub

    <Fact>
    Public Sub OTUtils_SavesUpdatesAndDeletesLookupValues()
        ' The OTUtils context uses the "OTUtil" connection. Id 9001 is given by the test rather
        ' than generated, so the test deletes the row at the end to let a later run insert it
        ' again.
        Using utils As New OTUtils(_db.EntityConnection("OTUtil"))
            Dim look As LookupValue = LookupValue.CreateLookupValue(9001)
            look.LookCode = "TST"
            look.LookName = "Test value"
            utils.AddToLookupValues(look)
            utils.SaveChanges()
            look.LookName = "Renamed"
            ' A second SaveChanges on the same context writes the rename as an update of the row
            ' just inserted.
            utils.SaveChanges()
        End Using
        Using utils As New OTUtils(_db.EntityConnection("OTUtil"))
            Dim look As LookupValue = utils.LookupValues.Where(Function(l) l.LookId = 9001).Single()
            Assert.Equal("Renamed", look.LookName)
            utils.DeleteObject(look)
            utils.SaveChanges()
            ' Queried after the delete was saved, so the row must be absent from the table itself.
            Assert.False(utils.LookupValues.Any(Function(l) l.LookId = 9001))
        End Using
    End Sub

    <Fact>
    Public Sub ClientChargeDistEntities_SavesAndReadsBackADistribution()
        Dim intCDisId As Integer
        Using ctx As New ClientChargeDistEntities(_db.EntityConnection("ClientChargeDist"))
            ' Created with key 0, ClntId 7 and a third argument of 1. After a reload ClntId must
            ' still be 7 and CDisPercentDue 80, compared as a Single.
            Dim dist As ClientChargeDistribution = ClientChargeDistribution.CreateClientChargeDistribution(0, 7, 1)
            dist.CDisPercentDue = 80
            dist.CPolId = 3
            ctx.AddToClientChargeDistributions(dist)
            ctx.SaveChanges()
            intCDisId = dist.CDisId
        End Using
        Using ctx As New ClientChargeDistEntities(_db.EntityConnection("ClientChargeDist"))
            Dim dist As ClientChargeDistribution = ctx.ClientChargeDistributions.Where(Function(d) d.CDisId = intCDisId).Single()
            Assert.Equal(7, dist.ClntId)
            Assert.Equal(80.0F, dist.CDisPercentDue)
        End Using
    End Sub

    <Fact>
    Public Sub CalcPartyBalances_CopiesTheClientBalancesOntoTheClient()
        Dim intClntId As Integer
        Using ctx As OTEntities = NewOTEntities()
            intClntId = SaveClient(ctx, "Cole").ClntId
            ' Runs the function import with the new client's id and 1. The results are read in a
            ' fresh context, because the procedure writes the balances to the database and not to
            ' objects already loaded.
            ctx.CalcPartyBalances(intClntId, 1)
        End Using
        Using ctx As OTEntities = NewOTEntities()
            Dim clnt As Client = ctx.Clients.Where(Function(c) c.ClntId = intClntId).Single()
            Assert.Equal(80D, clnt.ClntCurrentBalance.Value)
            Assert.Equal(20D, clnt.ClntPortionBalance.Value)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateStandardCharges_ReplacesTheQuickChargeCode()
        Dim intClntId As Integer
        Using ctx As OTEntities = NewOTEntities()
            Dim clnt As Client = SaveClient(ctx, "Dunn")
            ' The quick-charge code is saved as 12 before the procedure runs, because the
            ' procedure works on stored rows.
            clnt.TranIdQuickCharge = 12
            ctx.SaveChanges()
            intClntId = clnt.ClntId
            ' The old and new codes go in as the strings "12" and "15". UpdatedFlag 1 reports that
            ' an update took place.
            Dim result As sp_UpdateStandardCharges_Result = ctx.sp_UpdateStandardCharges("12", "15").FirstOrDefault
            Assert.Equal(CByte(1), result.UpdatedFlag)
        End Using
        Using ctx As OTEntities = NewOTEntities()
            Assert.Equal(15, ctx.Clients.Where(Function(c) c.ClntId = intClntId).Single().TranIdQuickCharge)
        End Using
    End Sub

    <Fact>
    Public Sub UpdateApptChargeType_MovesScheduledAppointmentsInTheRange()
        Dim intOld, intNew, intInside As Integer
        Using ctx As OTEntities = NewOTEntities()
            Dim clnt As Client = SaveClient(ctx, "Eads")
            Dim oldCode As TransactionCode = TransactionCode.CreateTransactionCode(0, "Old")
            ctx.AddToTransactionCodes(oldCode)
            Dim newCode As TransactionCode = TransactionCode.CreateTransactionCode(0, "New")
            ctx.AddToTransactionCodes(newCode)
            ' Status "s" marks a scheduled appointment, and its date falls inside the range passed
            ' below. SaveClient's own transactions carry the statuses "C" and "P", so they do not
            ' affect the count.
            Dim inside As ClientTransaction = ClientTransaction.CreateClientTransaction(0, "s")
            ctx.AddToClientTransactions(inside)
            inside.Client = clnt
            inside.TransactionCode = oldCode
            inside.CtrnDate = New Date(2024, 5, 10)
            ctx.SaveChanges()
            intOld = oldCode.TranId
            intNew = newCode.TranId
            intInside = inside.CtrnId
            ' The range covers the appointment's date, so lCount must be 1 and the appointment
            ' must afterwards carry the new TranId.
            Dim result As sp_UpdateApptChargeType_Result = ctx.sp_UpdateApptChargeType(intOld, intNew, New Date(2024, 5, 1), New Date(2024, 5, 31)).FirstOrDefault
            Assert.Equal(1, result.lCount)
        End Using
        Using ctx As OTEntities = NewOTEntities()
            Assert.Equal(intNew, ctx.ClientTransactions.Where(Function(t) t.CtrnId = intInside).Single().TranId)
        End Using
    End Sub

End Class
