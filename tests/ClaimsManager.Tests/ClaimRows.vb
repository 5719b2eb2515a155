Imports System.Data.SqlClient

''' <summary>
''' The rows one electronic claim needs: the company (claim folder, EDI settings), an insurer that
''' takes electronic claims, a provider, a client with a primary policy and an ICD-10 diagnosis, and
''' one charge with its insurance distribution.
''' </summary>
Public Class ClaimRows
    ''' <summary>
    ''' Identities of the inserted rows; CCDiId is the one Distributions needs.
    ''' </summary>
    Public InsrId As Integer
    Public ProvId As Integer
    Public ClntId As Integer
    Public CPolId As Integer
    Public CtrnId As Integer
    Public CCDiId As Integer

    ''' <summary>
    ''' Rows are inserted so that each later insert can use identities returned by earlier ones:
    ''' provider before client, client and insurer before policy, policy before charge, charge
    ''' before its distribution.
    ''' </summary>
    Public Shared Function Insert(ByVal connectionString As String, ByVal claimFolder As String, ByVal npi As String) As ClaimRows
        Dim rows As New ClaimRows
        Using conn As New SqlConnection(connectionString)
            conn.Open()
            ' claimFolder becomes CompNSFFileName. The sender and receiver ids are the ones
            ' Write999 in AckWizardTests swaps into its ISA and GS. The company's identity is not
            ' kept.
            Exec(conn, "INSERT INTO Company (CompName, CompNSFFileName, CompEDINumber, CompReceiverName, CompReceiverID, CompEDIContactName, CompEDIContactType, CompEDIContactNbr, CompIntrchgSndrIDType, CompIntrchgSndrID, CompIntrchgRcvrIDType, CompNSFSubmissionType, CompNSFSubId) " &
                 "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12)",
                 "Harbor Therapy Group", claimFolder, "SUB123", "CLEARINGHOUSE", "RCV01", "Ann Biller", "TE", "(555) 123-4567", "ZZ", "SENDER01", "ZZ", "RECEIVER01", "SENDER01")
            rows.InsrId = Exec(conn, "INSERT INTO InsuranceCompanies (InsrName, InsrAddressOne, InsrCity, InsrState, InsrZipCode, InsrEDICode, InsrElectronicBillingInd) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                               "Blue Harbor Health", "PO Box 100", "Albany", "NY", "12201", "BHH01", 1)
            ' npi fills both the rendering and the billing NPI column. "Dana" is the first name
            ' ClaimHistoryTests reads back.
            rows.ProvId = Exec(conn, "INSERT INTO Providers (ProvFirstName, ProvLastName, ProvAddressOne, ProvCity, ProvState, ProvZipCode, ProvTaxID, ProvRenderingNPI, provNPI, ProvElectronicBillingInd) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                               "Dana", "Reyes", "10 Main St", "Albany", "NY", "12207-1234", "12-3456789", npi, npi, 1)
            Dim posyId As Integer = Exec(conn, "INSERT INTO PlaceOfServiceCodes (PosyCode, PosyName) VALUES (@p0, @p1)", "11", "Office")
            Dim procId As Integer = Exec(conn, "INSERT INTO ProcedureCodes (ProcCode, ProcDescription) VALUES (@p0, @p1)", "90837", "Psychotherapy, 60 minutes")
            ' Links the procedure and place of service inserted just above.
            Dim tranId As Integer = Exec(conn, "INSERT INTO TransactionCodes (TranName, TranType, ProcIdRegular, PosyId, TranDaysOrUnits) VALUES (@p0, @p1, @p2, @p3, @p4)",
                                         "PSY60", "C", procId, posyId, 1)
            rows.ClntId = Exec(conn, "INSERT INTO Clients (ClntFirstName, ClntLastName, ClntBirthDate, ClntSex, ClntAddressOne, ClntCity, ClntState, ClntZipCode, ClntActiveInd, ProvId) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                               "Sam", "Carter", New Date(1980, 5, 2), "M", "22 Elm St", "Albany", "NY", "12208", 1, rows.ProvId)
            ' "MEM12345" is the member id that Write999's IK4 quotes as the bad element value.
            rows.CPolId = Exec(conn, "INSERT INTO ClientInsurancePolicies (ClntId, InsrId, ProvId, CPolFileInd, CPolActiveInd, CPolPolicy, CPolGroup, CPolType, LookIdCFIC, CPolAcceptAssign) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)",
                               rows.ClntId, rows.InsrId, rows.ProvId, 1, 1, "MEM12345", "GRP9", "P", 105, "Y")
            ' Exec returns 0 when this table has no identity; the value is ignored either way.
            Exec(conn, "INSERT INTO ClientDiagnosis (ClntId, diagicd101) VALUES (@p0, @p1)", rows.ClntId, "F41.1")
            ' The charge amount, 150, matches the distribution's amount due and net due below.
            rows.CtrnId = Exec(conn, "INSERT INTO ClientTransactions (ClntId, CPolId, TranId, ProvId, CtrnDate, CtrnAmount, CtrnDiagnosisPointers, CtrnStatus) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                               rows.ClntId, rows.CPolId, tranId, rows.ProvId, New Date(2024, 3, 4), 150D, "1", "C")
            rows.CCDiId = Exec(conn, "INSERT INTO CtrnChargeDistributions (CtrnId, CCDiType, CPolId, CCDiAmountDue, CCDiNetDue) VALUES (@p0, @p1, @p2, @p3, @p4)",
                               rows.CtrnId, 1, rows.CPolId, 150D, 150D)
        End Using
        Return rows
    End Function

    ''' <summary>
    ''' Runs an insert with @p0, @p1 ... and returns the new identity (0 for a table without one).
    ''' </summary>
    Friend Shared Function Exec(ByVal conn As SqlConnection, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' SCOPE_IDENTITY gives the identity created by this insert, or NULL when there is none,
        ' which becomes 0.
        Using cmd As New SqlCommand(sql & "; SELECT SCOPE_IDENTITY()", conn)
            For i As Integer = 0 To values.Length - 1
                ' @pN is bound to values(N), so the placeholders in sql must be numbered in
                ' argument order.
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim id As Object = cmd.ExecuteScalar()
            If id Is Nothing OrElse IsDBNull(id) Then Return 0
            Return CInt(id)
        End Using
    End Function

    ''' <summary>The charges' insurance distributions, as frmSearch hands them to ClaimsProcessor.</summary>
    Public Shared Function Distributions(ByVal ParamArray ids() As Integer) As List(Of FenneTor.InsuranceDistribution)
        ' Uses Common's connection, so ClaimDatabase must already have pointed Common at the test
        ' database.
        Dim otdata As New FenneTor.OTEntities(ClaimsManager.Common.GetOTEntityConnection)
        Dim idList As List(Of Integer) = ids.ToList
        ' OfType keeps only insurance distributions, and ordering by CCDiId fixes the order
        ' whatever order the ids came in. Ids with no matching row are dropped, and a duplicated
        ' id does not repeat a row.
        Return (From d In otdata.Distributions.OfType(Of FenneTor.InsuranceDistribution)() Where idList.Contains(d.CCDiId) Order By d.CCDiId).ToList
    End Function
End Class
