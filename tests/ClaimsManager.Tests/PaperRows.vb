Imports System.Data.SqlClient

''' <summary>
''' The rows of one paper claim: an insurer that files on paper with the given HCFA form type
''' (107 = 02/12, 39 = 08/05), a provider, a client with a primary policy and a diagnosis, and one
''' charge with its insurance distribution.
''' </summary>
Public Class PaperRows
    Public ClntId As Integer
    Public CtrnId As Integer
    Public CCDiId As Integer

    Public Shared Function Insert(ByVal connectionString As String, ByVal lastName As String, ByVal insurer As String,
                                  ByVal hcfaType As Integer, ByVal amount As Decimal) As PaperRows
        Dim rows As New PaperRows
        Using conn As New SqlConnection(connectionString)
            conn.Open()
            Dim insrId As Integer = Exec(conn, "INSERT INTO InsuranceCompanies (InsrName, InsrAddressOne, InsrCity, InsrState, InsrZipCode, InsrElectronicBillingInd, insrHCFAType) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                                         insurer, "PO Box 100", "Chicago", "IL", "60601", 0, hcfaType)
            Dim provId As Integer = Exec(conn, "INSERT INTO Providers (ProvFirstName, ProvLastName, ProvAddressOne, ProvCity, ProvState, ProvZipCode, ProvTaxID, ProvRenderingNPI, ProvElectronicBillingInd) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                                         "Jane", "Doe", "10 Main St", "Springfield", "IL", "627011234", "371234567", "1234567893", 1)
            Dim procId As Integer = Exec(conn, "INSERT INTO ProcedureCodes (ProcCode) VALUES (@p0)", "90834")
            Dim tranId As Integer = Exec(conn, "INSERT INTO TransactionCodes (TranName, TranType, ProcIdRegular, TranDaysOrUnits) VALUES (@p0, @p1, @p2, @p3)", "PSY45", "C", procId, 1)
            rows.ClntId = Exec(conn, "INSERT INTO Clients (ClntFirstName, ClntLastName, ClntBirthDate, ClntSex, ClntAddressOne, ClntCity, ClntState, ClntZipCode, ClntActiveInd, ProvId) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                               "Pat", lastName, New Date(1975, 9, 15), "F", "8 Pine St", "Peoria", "IL", "61603", 1, provId)
            Dim polId As Integer = Exec(conn, "INSERT INTO ClientInsurancePolicies (ClntId, InsrId, ProvId, CPolFileInd, CPolActiveInd, CPolPolicy, CPolType, CPolAcceptAssign) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                                        rows.ClntId, insrId, provId, 1, 1, "POL" & rows.ClntId, "P", "Y")
            Exec(conn, "INSERT INTO ClientDiagnosis (ClntId, diagicd101) VALUES (@p0, @p1)", rows.ClntId, "F41.1")
            rows.CtrnId = Exec(conn, "INSERT INTO ClientTransactions (ClntId, CPolId, TranId, ProvId, CtrnDate, CtrnAmount, CtrnDiagnosisPointers, CtrnStatus) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                               rows.ClntId, polId, tranId, provId, New Date(2024, 3, 4), amount, "1", "C")
            rows.CCDiId = Exec(conn, "INSERT INTO CtrnChargeDistributions (CtrnId, CCDiType, CPolId, CCDiAmountDue, CCDiNetDue) VALUES (@p0, @p1, @p2, @p3, @p4)",
                               rows.CtrnId, 1, polId, amount, amount)
        End Using
        Return rows
    End Function

    Private Shared Function Exec(ByVal conn As SqlConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using cmd As New SqlCommand(sql & "; SELECT SCOPE_IDENTITY()", conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim id As Object = cmd.ExecuteScalar()
            If id Is Nothing OrElse IsDBNull(id) Then Return 0
            Return CInt(id)
        End Using
    End Function

    ''' <summary>The charges' insurance distributions, as frmSearch hands them to ClaimsProcessor.</summary>
    Public Shared Function Distributions(ByVal ParamArray ids() As Integer) As List(Of FenneTor.InsuranceDistribution)
        Dim otdata As New FenneTor.OTEntities(ClaimsManager.Common.GetOTEntityConnection)
        Dim idList As List(Of Integer) = ids.ToList
        Return (From d In otdata.Distributions.OfType(Of FenneTor.InsuranceDistribution)() Where idList.Contains(d.CCDiId) Order By d.CCDiId).ToList
    End Function
End Class
