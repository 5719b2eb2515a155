Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' The TorteDex contexts against the stand-in: graphs saved and read back through their
''' navigation properties, and the function import the programs call.
''' </summary>
Public Class TorteDexModelTests
    Implements IClassFixture(Of ModelDatabase)

    ''' <summary>
    ''' The class fixture gives this class one fresh database shared by all its tests. Each test
    ''' therefore finds its rows by the keys it captured, and the stored procedure test uses
    ''' Contains.
    ''' </summary>
    Private ReadOnly _db As ModelDatabase

    Public Sub New(ByVal db As ModelDatabase)
        _db = db
    End Sub

    <Fact>
    Public Sub ElectronicClaimEntities_SavesClaimGraphAndReadsItBackThroughNavigations()
        ' The key is captured inside the first context so a second, fresh context can look the row
        ' up again.
        Dim intInterkey As Integer
        ' EntityConnection builds the metadata paths from this name, so it must match the embedded
        ' .csdl, .ssdl and .msl resource names.
        Using ctx As New ElectronicClaimEntities(_db.EntityConnection("ElectClaimsModel"))
            ' Interkey is read only after SaveChanges, once the store has given the row its key.
            Dim inter As Interchange = Interchange.CreateInterchange(0)
            inter.ControlNo = "000000101"
            Dim grp As FuncGroup = FuncGroup.CreateFuncGroup(0)
            ' Setting the navigation property links each child into the graph. Only the root is
            ' added at the AddToInterchanges call, and the related objects are added with it.
            grp.Interchange = inter
            Dim hdr As Header = Header.CreateHeader(0)
            hdr.FuncGroup = grp
            hdr.SubmitterCompanyName = "Therapy Group"
            Dim bill As BillingInfo = BillingInfo.CreateBillingInfo(0)
            bill.Header = hdr
            bill.BillProvLastName = "Lane"
            Dim subscr As SubscriberInfo = SubscriberInfo.CreateSubscriberInfo(0)
            subscr.BillingInfo = bill
            subscr.SubLastName = "Bell"
            Dim dep As DependentInfo = DependentInfo.CreateDependentInfo(0)
            dep.SubscriberInfo = subscr
            dep.DepFirstName = "Cara"
            dep.LanmeNiaID = 42
            Dim claim As ClaimDetail = ClaimDetail.CreateClaimDetail(0)
            claim.SubscriberInfo = subscr
            ' The claim hangs off both the subscriber and the dependent. The read-back reaches it
            ' through the dependent and checks that it leads back to the same subscriber.
            claim.DependentInfo = dep
            claim.PatientAccountNo = "A-17"
            Dim svc As ServiceInfo = ServiceInfo.CreateServiceInfo(0)
            svc.ClaimDetail = claim
            svc.ProcedureCode = "97110"
            svc.ServiceAmount = 80D
            ' Adding the root interchange brings the whole connected graph into the context, so
            ' one SaveChanges inserts every level.
            ctx.AddToInterchanges(inter)
            ctx.SaveChanges()
            intInterkey = inter.Interkey
        End Using

        ' A new context is used so that values are read from the database, not from objects cached
        ' by the first context.
        Using ctx As New ElectronicClaimEntities(_db.EntityConnection("ElectClaimsModel"))
            Dim inter As Interchange = ctx.Interchanges.Where(Function(i) i.Interkey = intInterkey).Single()
            ' Each Single() also checks that exactly one child was saved at that level.
            Dim bill As BillingInfo = inter.FuncGroups.Single().Headers.Single().BillingInfoes.Single()
            Assert.Equal("Lane", bill.BillProvLastName)
            Dim subscr As SubscriberInfo = bill.SubscriberInfoes.Single()
            Dim dep As DependentInfo = subscr.DependentInfoes.Single()
            Assert.Equal(42, dep.LanmeNiaID)
            Dim claim As ClaimDetail = dep.ClaimDetails.Single()
            ' Within one context each key maps to one object, so the claim's SubscriberInfo must
            ' be the very instance reached through the billing row.
            Assert.Same(subscr, claim.SubscriberInfo)
            ' ServiceAmount is nullable, so .Value both reads it and fails the test if it came
            ' back empty.
            Assert.Equal(80D, claim.ServiceInfoes.Single().ServiceAmount.Value)
        End Using
    End Sub

    <Fact>
    Public Sub PaperClaimEntities_SavesPaperClaimGraphAndReadsItBack()
        Dim intHeaderKey As Integer
        ' FormItemNo is captured after the save so the form item can be found again in the second
        ' context.
        Dim intFormItemNo As Short
        Using ctx As New PaperClaimEntities(_db.EntityConnection("PaperClaimsModel"))
            Dim hdr As PaperClaimHeader = PaperClaimHeader.CreatePaperClaimHeader(0)
            hdr.BatchDate = New Date(2024, 4, 2)
            Dim bill As PaperClaimBilling = PaperClaimBilling.CreatePaperClaimBilling(0)
            bill.PaperClaimHeader = hdr
            bill.bx2 = "BELL, ANN"
            ' Two service lines, 80 and 45.5, should read back as 125.5.
            For Each decAmount As Decimal In {80D, 45.5D}
                Dim line As PaperClaimServiceLine = PaperClaimServiceLine.CreatePaperClaimServiceLine(0)
                line.PaperClaimBilling = bill
                line.ChargeAmount = decAmount
            Next
            ctx.AddToPaperClaimHeaders(hdr)
            ' The form item row is not linked to the header graph, so it is added to the context
            ' on its own.
            Dim item As CMS15000212 = CMS15000212.CreateCMS15000212(0)
            item.FormItemName = "bx2"
            item.Xpos = 12.5D
            ctx.AddToCMS15000212(item)
            ctx.SaveChanges()
            intHeaderKey = hdr.HeaderKey
            intFormItemNo = item.FormItemNo
        End Using

        Using ctx As New PaperClaimEntities(_db.EntityConnection("PaperClaimsModel"))
            Dim bill As PaperClaimBilling = ctx.PaperClaimHeaders.Where(Function(h) h.HeaderKey = intHeaderKey).Single().PaperClaimBillings.Single()
            Assert.Equal("BELL, ANN", bill.bx2)
            ' Summing nullable amounts gives a nullable result, hence .Value.
            Assert.Equal(125.5D, bill.PaperClaimServiceLines.Sum(Function(l) l.ChargeAmount).Value)
            Assert.Equal(12.5D, ctx.CMS15000212.Where(Function(c) c.FormItemNo = intFormItemNo).Single().Xpos.Value)
        End Using
    End Sub

    <Fact>
    Public Sub RemitsEntities_SavesRemitGraphAndReadsItBackThroughNavigations()
        Dim intHeaderKey As Integer
        Using ctx As New RemitsEntities(_db.EntityConnection("RemitsModel"))
            Dim remit As RemitHeader = RemitHeader.CreateRemitHeader(0)
            remit.PayerName_1000A_N102 = "Acme Health"
            Dim claimHdr As RemitClaimHeader = RemitClaimHeader.CreateRemitClaimHeader(0)
            claimHdr.RemitHeader = remit
            Dim claim As RemitClaimDetail = RemitClaimDetail.CreateRemitClaimDetail(0)
            claim.RemitClaimHeader = claimHdr
            claim.PatLastName_2100_NM103 = "Bell"
            claim.ChargesAssigned = 0
            Dim claimAdj As RemitClaimAdjustment = RemitClaimAdjustment.CreateRemitClaimAdjustment(0)
            claimAdj.RemitClaimDetail = claim
            claimAdj.AdjCode_2100_CAS01 = "CO"
            Dim line As RemitServiceLineDetail = RemitServiceLineDetail.CreateRemitServiceLineDetail(0)
            line.RemitClaimDetail = claim
            line.ProcedureCode_2110_SVC01 = "97110"
            ' Two service-line adjustments are saved: CO for 5 and PR for 20.
            For Each strGroup As String In {"CO", "PR"}
                Dim adj As RemitServiceLineAdjustment = RemitServiceLineAdjustment.CreateRemitServiceLineAdjustment(0)
                adj.RemitServiceLineDetail = line
                adj.AdjCode_2110_CAS01 = strGroup
                adj.AdjAmount_2110_CAS03 = If(strGroup = "PR", 20D, 5D)
            Next
            Dim amt As RemitServiceLineAmount = RemitServiceLineAmount.CreateRemitServiceLineAmount(0)
            amt.RemitServiceLineDetail = line
            amt.AmtCode_2110_AMT01 = "B6"
            Dim remark As RemitServiceLineRemark = RemitServiceLineRemark.CreateRemitServiceLineRemark(0)
            remark.RemitServiceLineDetail = line
            remark.RemarkCode_2110_LQ02 = "N130"
            ctx.AddToRemitHeaders(remit)
            ctx.SaveChanges()
            intHeaderKey = remit.HeaderKey
        End Using

        Using ctx As New RemitsEntities(_db.EntityConnection("RemitsModel"))
            Dim claim As RemitClaimDetail = ctx.RemitHeaders.Where(Function(h) h.HeaderKey = intHeaderKey).Single().RemitClaimHeaders.Single().RemitClaimDetails.Single()
            Assert.Equal("CO", claim.RemitClaimAdjustments.Single().AdjCode_2100_CAS01)
            Dim line As RemitServiceLineDetail = claim.RemitServiceLineDetails.Single()
            Assert.Equal(2, line.RemitServiceLineAdjustments.Count)
            Assert.Equal("B6", line.RemitServiceLineAmounts.Single().AmtCode_2110_AMT01)
            Assert.Equal("N130", line.RemitServiceLineRemarks.Single().RemarkCode_2110_LQ02)
            ' Only the PR adjustment carries 20, so this navigation must return that row, not the
            ' CO row of 5.
            Assert.Equal(20D, line.qryRemitAdjPatientResponsibility.AdjAmount_2110_CAS03.Value)
        End Using
    End Sub

    <Fact>
    Public Sub PaymentEntities_SavesTransactionGraphAndReadsItBackThroughNavigations()
        Dim intCtrnId As Integer
        Using ctx As New PaymentEntities(_db.EntityConnection("PaymentsModel"))
            Dim charge As ClientTransaction = ClientTransaction.CreateClientTransaction(0)
            charge.CtrnStatus = "C"
            charge.CtrnAmount = 80D
            ' The third argument is the distribution type, which is read back as 1 below.
            Dim dist As CtrnChargeDistribution = CtrnChargeDistribution.CreateCtrnChargeDistribution(0, 0, 1)
            dist.ClientTransaction = charge
            dist.CCDiNetDue = 80D
            Dim etran As ETransaction = ETransaction.CreateETransaction(0)
            etran.ClientTransaction = charge
            etran.Amount = 80D
            ctx.AddToClientTransactions(charge)
            ' CreatePaymentAllocation needs dist.CCDiId, which is known only once this first save
            ' has stored the distribution. The allocation is made after it and saved by the second
            ' SaveChanges.
            ctx.SaveChanges()
            Dim alloc As PaymentAllocation = PaymentAllocation.CreatePaymentAllocation(0, 0, dist.CCDiId)
            alloc.ClientTransaction = charge
            ctx.SaveChanges()
            intCtrnId = charge.CtrnId
        End Using

        Using ctx As New PaymentEntities(_db.EntityConnection("PaymentsModel"))
            Dim charge As ClientTransaction = ctx.ClientTransactions.Where(Function(t) t.CtrnId = intCtrnId).Single()
            Dim dist As CtrnChargeDistribution = charge.CtrnChargeDistributions.Single()
            ' CShort gives the expected value the same type as CCDiType, which is Short.
            Assert.Equal(CShort(1), dist.CCDiType)
            Assert.Equal(dist.CCDiId, charge.PaymentAllocations.Single().CCDiId)
            Assert.Equal(80D, charge.ETransactions.Single().Amount.Value)
        End Using
    End Sub

    <Fact>
    Public Sub PaymentMethodsList_ListsThePaymentMethods()
        ' The rows are inserted with plain SQL so that the procedure under test returns data not
        ' written through the model.
        Using conn As New SqlConnection(_db.Db.ConnectionString)
            conn.Open()
            For Each strName As String In {"Check", "EFT"}
                Using cmd As New SqlCommand("INSERT INTO PaymentMethods (PMetName, PMetType) VALUES (@PMetName, @PMetType)", conn)
                    cmd.Parameters.AddWithValue("@PMetName", strName)
                    cmd.Parameters.AddWithValue("@PMetType", 2)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Using ctx As New PaymentEntities(_db.EntityConnection("PaymentsModel"))
            ' ToList runs the sp_PaymentMethodsList function import once and keeps its rows for
            ' the checks.
            Dim methods As List(Of sp_PaymentMethodsList_Result) = ctx.sp_PaymentMethodsList().ToList()
            ' Contains is used rather than an exact list, so rows that were already in the
            ' database do not affect the test.
            Assert.Contains(methods, Function(m) m.PMetName = "EFT" AndAlso m.PMetType = 2)
            Assert.Contains(methods, Function(m) m.PMetName = "Check")
        End Using
    End Sub

End Class
