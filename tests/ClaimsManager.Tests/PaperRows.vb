Imports System.Data.SqlClient

''' <summary>
''' The rows of one paper claim: an insurer that files on paper with the given HCFA form type
''' (107 = 02/12, 39 = 08/05), a provider, a client with a primary policy and a diagnosis, and one
''' charge with its insurance distribution.
''' </summary>
Public Class PaperRows
    ''' <summary>
    ''' These ids are what the paper and remit tests use to pick the charge and query its rows.
    ''' </summary>
    Public ClntId As Integer
    Public CtrnId As Integer
    Public CCDiId As Integer

    ''' <summary>
    ''' Each call inserts a fresh insurer, provider, procedure, client, policy and charge in
    ''' dependency order, each insert feeding its id to the next, so tests never share these rows.
    ''' </summary>
    Public Shared Function Insert(ByVal connectionString As String, ByVal lastName As String, ByVal insurer As String,
                                  ByVal hcfaType As Integer, ByVal amount As Decimal) As PaperRows
        Dim rows As New PaperRows
        Using conn As New SqlConnection(connectionString)
            conn.Open()
            ' An electronic billing flag of 0 makes this insurer a paper filer, and hcfaType
            ' selects the form the charge is printed on.
            Dim insrId As Integer = ClaimRows.Exec(conn, "INSERT INTO InsuranceCompanies (InsrName, InsrAddressOne, InsrCity, InsrState, InsrZipCode, InsrElectronicBillingInd, insrHCFAType) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                                         insurer, "PO Box 100", "Chicago", "IL", "60601", 0, hcfaType)
            Dim provId As Integer = ClaimRows.Exec(conn, "INSERT INTO Providers (ProvFirstName, ProvLastName, ProvAddressOne, ProvCity, ProvState, ProvZipCode, ProvTaxID, ProvRenderingNPI, ProvElectronicBillingInd) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                                         "Jane", "Doe", "10 Main St", "Springfield", "IL", "627011234", "371234567", "1234567893", 1)
            Dim procId As Integer = ClaimRows.Exec(conn, "INSERT INTO ProcedureCodes (ProcCode) VALUES (@p0)", "90834")
            Dim tranId As Integer = ClaimRows.Exec(conn, "INSERT INTO TransactionCodes (TranName, TranType, ProcIdRegular, TranDaysOrUnits) VALUES (@p0, @p1, @p2, @p3)", "PSY45", "C", procId, 1)
            rows.ClntId = ClaimRows.Exec(conn, "INSERT INTO Clients (ClntFirstName, ClntLastName, ClntBirthDate, ClntSex, ClntAddressOne, ClntCity, ClntState, ClntZipCode, ClntActiveInd, ProvId) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                               "Pat", lastName, New Date(1975, 9, 15), "F", "8 Pine St", "Peoria", "IL", "61603", 1, provId)
            ' The policy number is "POL" plus the client id, which keeps it unique and lets the
            ' paper test predict box 1a.
            Dim polId As Integer = ClaimRows.Exec(conn, "INSERT INTO ClientInsurancePolicies (ClntId, InsrId, ProvId, CPolFileInd, CPolActiveInd, CPolPolicy, CPolType, CPolAcceptAssign) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                                        rows.ClntId, insrId, provId, 1, 1, "POL" & rows.ClntId, "P", "Y")
            ClaimRows.Exec(conn, "INSERT INTO ClientDiagnosis (ClntId, diagicd101) VALUES (@p0, @p1)", rows.ClntId, "F41.1")
            ' A diagnosis pointer of "1" refers to the client's single diagnosis inserted just
            ' above; the service date is fixed.
            rows.CtrnId = ClaimRows.Exec(conn, "INSERT INTO ClientTransactions (ClntId, CPolId, TranId, ProvId, CtrnDate, CtrnAmount, CtrnDiagnosisPointers, CtrnStatus) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                               rows.ClntId, polId, tranId, provId, New Date(2024, 3, 4), amount, "1", "C")
            ' This is the charge's single distribution, tied to the policy, with amount due and
            ' net due both set to the full charge.
            rows.CCDiId = ClaimRows.Exec(conn, "INSERT INTO CtrnChargeDistributions (CtrnId, CCDiType, CPolId, CCDiAmountDue, CCDiNetDue) VALUES (@p0, @p1, @p2, @p3, @p4)",
                               rows.CtrnId, 1, polId, amount, amount)
        End Using
        Return rows
    End Function
End Class
