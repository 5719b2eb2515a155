Imports System.Data.SqlClient
Imports ReportEssentials
Imports Xunit

''' <summary>
''' One stand-in practice database for all ReportEssentials tests, with a small practice in March
''' 2026: two providers, two insurers, three clients (Evans inactive), charges with their insurance
''' distributions, two insurance payments allocated to them, a managed-care contract and one
''' electronic and one paper claim. Common points the program at it.
''' </summary>
Public Class PracticeDatabase
    Implements IDisposable

    ''' <summary>
    ''' The fixture gets its own server process and data folder, started from the migrated template.
    ''' Dispose at the end stops the server again.
    ''' </summary>
    Public ReadOnly Db As New TestDatabase()

    Public Sub New()
        ' The filter dialog hands dates to the SQL as short date text.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("en-US")
        ' DefaultThreadCurrentCulture covers only threads created later. The thread running this
        ' constructor is set as well so that both it and later threads format dates as en-US short
        ' dates.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.DefaultThreadCurrentCulture
        ' Common is shared program state. Pointing it here makes every DAL and report call in the
        ' collection use this database, and tests that change it restore it.
        Common.ConnectionString = Db.ConnectionString
        Common.DBType = DBTypes.SQLServer
        ' One open connection serves all the inserts below, which run in order.
        Using cn As New SqlConnection(Db.ConnectionString)
            cn.Open()
            ' Later rows refer to providers by id, so the insert order fixes the ids on this fresh
            ' database: Adams is 1 and Baker is 2.
            Insert(cn, "Providers", "ProvFirstName", "Alice", "ProvLastName", "Adams")
            Insert(cn, "Providers", "ProvFirstName", "Bob", "ProvLastName", "Baker")
            ' Only Acme (insurer 1) has the electronic billing flag set to 1. This is why the
            ' electronic insurance list test expects Acme alone. Blue Mutual is insurer 2.
            Insert(cn, "InsuranceCompanies", "InsrName", "Acme Health", "InsrAddressOne", "1 Main St", "InsrCity", "Springfield", "InsrState", "IL", "InsrZipCode", "62701", "InsrPhone", "555-0100", "InsrElectronicBillingInd", 1)
            Insert(cn, "InsuranceCompanies", "InsrName", "Blue Mutual", "InsrAddressOne", "2 Oak Ave", "InsrAddressTwo", "Suite 5", "InsrCity", "Peoria", "InsrState", "IL", "InsrZipCode", "61602", "InsrPhone", "555-0200", "InsrElectronicBillingInd", 0)
            ' The clients get ids 1 Carter, 2 Dunn and 3 Evans. Evans is inactive and has no
            ' ClntNotes, so the client notes report leaves her out.
            Insert(cn, "Clients", "ClntFirstName", "Cathy", "ClntLastName", "Carter", "ClntActiveInd", 1, "ProvId", 1, "ClntNotes", "Prefers mornings", "ClntBalanceForward", 0)
            Insert(cn, "Clients", "ClntFirstName", "David", "ClntLastName", "Dunn", "ClntActiveInd", 1, "ProvId", 2, "ClntNotes", "Needs interpreter", "ClntBalanceForward", 0)
            Insert(cn, "Clients", "ClntFirstName", "Eve", "ClntLastName", "Evans", "ClntActiveInd", 0, "ProvId", 1, "ClntBalanceForward", 0)
            ' The policies get ids 1 (Carter, Acme, type P), 2 (Carter, Blue Mutual, type S) and 3
            ' (Dunn, Blue Mutual, type P). The distributions, payments and claims below refer to
            ' them by these numbers.
            Insert(cn, "ClientInsurancePolicies", "ClntId", 1, "InsrId", 1, "CPolType", "P", "CPolActiveInd", 1)
            Insert(cn, "ClientInsurancePolicies", "ClntId", 1, "InsrId", 2, "CPolType", "S", "CPolActiveInd", 1)
            Insert(cn, "ClientInsurancePolicies", "ClntId", 2, "InsrId", 2, "CPolType", "P", "CPolActiveInd", 1)
            ' Transaction code 1 is the charge code (type C) and code 2 is the payment code (type
            ' P).
            Insert(cn, "TransactionCodes", "TranName", "97110", "TranDescription", "Therapeutic exercise", "TranType", "C", "TranPrintChargesInd", 1)
            Insert(cn, "TransactionCodes", "TranName", "InsPay", "TranDescription", "Insurance payment", "TranType", "P", "TranPrintChargesInd", 0)
            Insert(cn, "PaymentMethods", "PMetName", "Check", "PMetType", 1)
            Insert(cn, "Users", "UserCode", "AL", "UserLastName", "Lee", "UserFirstName", "Ann")
            ' Charges 1-3, then the insurance payments 4 and 5.
            Insert(cn, "ClientTransactions", "ClntId", 1, "ProvId", 1, "TranId", 1, "CtrnDate", #3/2/2026#, "CtrnAmount", 100D, "CtrnFeeAdjustment", 0D, "CtrnStatus", "C", "CtrnInsrFiledPrimeDate", #3/3/2026#, "CtrnSumOfCCDIAdjustment", 0D, "CtrnSumOfCCDINetDue", 100D, "CtrnSumOfCCDIAmountPaid", 60D, "CtrnSumOfCCDIAmountDue", 40D)
            ' Charge 2 is Carter's second 100 and has no filing date. The filed-charges test
            ' therefore leaves it out, and ExcludingBilledChargesKeepsPayments marks it 'B'.
            Insert(cn, "ClientTransactions", "ClntId", 1, "ProvId", 1, "TranId", 1, "CtrnDate", #3/9/2026#, "CtrnAmount", 100D, "CtrnFeeAdjustment", 0D, "CtrnStatus", "C", "CtrnSumOfCCDIAdjustment", 0D, "CtrnSumOfCCDINetDue", 100D, "CtrnSumOfCCDIAmountPaid", 0D, "CtrnSumOfCCDIAmountDue", 100D)
            ' Charge 3 is Dunn's 150 under Baker. The charges total 100 + 100 + 150 = 350 for
            ' March.
            Insert(cn, "ClientTransactions", "ClntId", 2, "ProvId", 2, "TranId", 1, "CtrnDate", #3/5/2026#, "CtrnAmount", 150D, "CtrnFeeAdjustment", 0D, "CtrnStatus", "C", "CtrnInsrFiledPrimeDate", #3/6/2026#, "CtrnSumOfCCDIAdjustment", 0D, "CtrnSumOfCCDINetDue", 150D, "CtrnSumOfCCDIAmountPaid", 100D, "CtrnSumOfCCDIAmountDue", 50D)
            ' Payment 4 is 60 from policy 1 (Acme on Carter). Payment 5 below is 100 from policy 3
            ' (Blue Mutual on Dunn), which makes 160 in payments overall.
            Insert(cn, "ClientTransactions", "ClntId", 1, "TranId", 2, "CtrnRoleType", 1, "CPolId", 1, "CtrnDate", #3/20/2026#, "CtrnAmount", 60D, "PMetId", 1, "CtrnReferenceNumber", "CHK100", "CtrnAmountUnallocated", 0D, "CtrnStatus", "C")
            Insert(cn, "ClientTransactions", "ClntId", 2, "TranId", 2, "CtrnRoleType", 1, "CPolId", 3, "CtrnDate", #3/21/2026#, "CtrnAmount", 100D, "PMetId", 1, "CtrnReferenceNumber", "CHK200", "CtrnAmountUnallocated", 0D, "CtrnStatus", "C")
            ' Distributions 1 to 4 follow in order. Charge 1 splits 80 to policy 1 and 20 to
            ' policy 2, charge 2 puts 100 on policy 1, and charge 3 puts 150 on policy 3. Carter's
            ' primary net due is therefore 80 + 100 = 180, and the only secondary share is 20.
            Insert(cn, "CtrnChargeDistributions", "CtrnId", 1, "CCDiType", 1, "CPolId", 1, "CCDiAdjustment", 0D, "CCDiNetDue", 80D, "CCDiAmountPaid", 60D, "CCDiAmountDue", 20D)
            Insert(cn, "CtrnChargeDistributions", "CtrnId", 1, "CCDiType", 1, "CPolId", 2, "CCDiAdjustment", 0D, "CCDiNetDue", 20D, "CCDiAmountPaid", 0D, "CCDiAmountDue", 20D)
            Insert(cn, "CtrnChargeDistributions", "CtrnId", 2, "CCDiType", 1, "CPolId", 1, "CCDiAdjustment", 0D, "CCDiNetDue", 100D, "CCDiAmountPaid", 0D, "CCDiAmountDue", 100D)
            Insert(cn, "CtrnChargeDistributions", "CtrnId", 3, "CCDiType", 1, "CPolId", 3, "CCDiAdjustment", 0D, "CCDiNetDue", 150D, "CCDiAmountPaid", 100D, "CCDiAmountDue", 50D)
            ' Payment 4 pays 60 against distribution 1, and payment 5 pays 100 against
            ' distribution 4, with 10 of it to the deductible.
            Insert(cn, "PaymentAllocations", "CtrnId", 4, "CCDiId", 1, "PallAmount", 60D, "PallAmountToDeductible", 0D)
            Insert(cn, "PaymentAllocations", "CtrnId", 5, "CCDiId", 4, "PallAmount", 100D, "PallAmountToDeductible", 10D)
            Insert(cn, "ProcedureCodes", "ProcCode", "97110", "ProcDescription", "Therapeutic exercise")
            ' The one contract is on policy 1, so it ties Carter, Acme and Adams together. Visits
            ' remaining are 20 authorized less 2 used, which is 18.
            Insert(cn, "ClientManagedCareContracts", "CPolId", 1, "CareFromDate", #1/1/2026#, "CareToDate", #12/31/2026#, "CareVisitsAuthorized", 20.0, "CareVisitsUsed", 2.0, "CareVisitsRemaining", 18.0, "CareActiveInd", 1, "CareAuthorizationNumber", "A-1", "CareIncludeAllProcInd", 1)
            ' Charge 1 filed electronically to Acme, charge 3 on paper to Blue Mutual.
            Insert(cn, "EClaimInterchange", "DateCreated", #3/3/2026#)
            ' Each EClaim row points to the row above it by key 1, chaining interchange, group,
            ' header, billing, subscriber, claim and service line.
            Insert(cn, "EClaimFuncGroup", "Interkey", 1)
            Insert(cn, "EClaimHeader", "Groupkey", 1)
            Insert(cn, "EClaimBillingInfo", "Headerkey", 1)
            ' The electronic claim is sent to policy 1 (Acme), with policy 2 as the other policy,
            ' and its service line below points at distribution 1.
            Insert(cn, "EClaimSubscriberInfo", "BillingKey", 1, "OTDestPolID", 1)
            Insert(cn, "EClaimDetails", "Subscriberkey", 1, "OTOtherPolID", 2)
            Insert(cn, "EClaimServiceInfo", "Claimskey", 1, "OTDistID", 1, "ProcedureCode", "97110", "ServiceAmount", 100D, "ServiceDate", #3/2/2026#)
            Insert(cn, "PaperClaimHeader", "BatchDate", #3/6/2026#)
            ' The paper claim goes to policy 3 and its line points at distribution 4 (charge 3).
            ' The filing history adds 100 + 150 = 250.
            Insert(cn, "PaperClaimBilling", "HeaderKey", 1, "OTDestPolID", 3, "bx31ProvSignature", "Bob Baker")
            Insert(cn, "PaperClaimServiceLines", "BillingKey", 1, "OTDistID", 4, "bx24CPT", "97110", "ChargeAmount", 150D)
        End Using
    End Sub

    ''' <summary>
    ''' Inserts one row from name/value pairs, the values as parameters.
    ''' </summary>
    Private Shared Sub Insert(ByVal cn As SqlConnection, ByVal table As String, ParamArray nameValues() As Object)
        ' Table and column names go into the SQL text as given, and only the values travel as
        ' parameters.
        Using cmd As New SqlCommand()
            Dim names As New List(Of String)
            ' The loop walks the array in name/value pairs. With an odd count, nameValues(i + 1)
            ' throws IndexOutOfRangeException on the last name.
            For i As Integer = 0 To nameValues.Length - 1 Step 2
                names.Add(CStr(nameValues(i)))
                ' Integer division numbers the pairs: values at positions 1, 3 and 5 become @p0,
                ' @p1 and @p2.
                cmd.Parameters.AddWithValue("@p" & (i \ 2), nameValues(i + 1))
            Next
            cmd.Connection = cn
            cmd.CommandText = "INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (" & _
                String.Join(", ", names.Select(Function(n, i) "@p" & i)) & ")"
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Disposing the database stops its server process and removes its data folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub

End Class

''' <summary>
''' CollectionDefinition ties the name "Practice" to this fixture. xUnit creates one
''' PracticeDatabase for all classes marked with that collection and disposes it after the last of
''' them.
''' </summary>
<CollectionDefinition("Practice")>
Public Class PracticeCollection
    Implements ICollectionFixture(Of PracticeDatabase)
End Class
