Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' Builds a database from empty with every migration, then moves it back down.
''' </summary>
Public Class MigrationTests

    Private Shared Function Scalar(ByVal db As TestDatabase, ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cnn As New SqlConnection(db.ConnectionString)
            cnn.Open()
            Using cmd As New SqlCommand(sql, cnn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Runs an insert with @p0, @p1 ... and returns the new identity.</summary>
    Private Shared Function Insert(ByVal db As TestDatabase, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' SCOPE_IDENTITY in the same batch returns the identity generated by this insert. It comes
        ' back as a decimal, and Convert.ToInt32 turns it into an Integer.
        Return Convert.ToInt32(Scalar(db, sql & "; SELECT SCOPE_IDENTITY()", values))
    End Function

    <Fact>
    Public Sub UpToLastVersion_LateProcedureRuns()
        ' This test never calls Migrate, so a new TestDatabase has to start at the highest
        ' migration for the version asserts to hold.
        Using db As New TestDatabase()
            ' Takes the highest Version among the types in script1105's assembly that carry
            ' MigrationAttribute. Types without the attribute yield Nothing and are filtered out
            ' before Max.
            Dim lLast As Long = GetType(script1105).Assembly.GetTypes().
                Select(Function(t) CType(Attribute.GetCustomAttribute(t, GetType(Migrator.Framework.MigrationAttribute)), Migrator.Framework.MigrationAttribute)).
                Where(Function(a) a IsNot Nothing).Max(Function(a) a.Version)
            Assert.Equal(lLast, Convert.ToInt64(Scalar(db, "SELECT MAX(Version) FROM SchemaInfo")))
            ' DefaultFieldValues holds the version as text, so the expected number is compared as
            ' a string.
            Assert.Equal(lLast.ToString(), Scalar(db, "SELECT DfltValue FROM DefaultFieldValues WHERE DfltFieldName='Version'"))

            ' 1105's table takes a row; 1104's procedure moves a scheduled charge in the date range.
            Scalar(db, "INSERT INTO DRARITECAnnouncements (UserID, Msgid) VALUES ('u1', 7)")
            ' A charge on TranId 5 with status 's', dated inside the range passed to the procedure
            ' on the next line.
            Scalar(db, "INSERT INTO ClientTransactions (ClntId, TranId, CtrnDate, CtrnStatus) VALUES (1, 5, '2020-03-02', 's')")
            ' The procedure's first result column is the number of rows it moved. One row matches,
            ' and the next assert finds it under TranId 9.
            Assert.Equal(1, Convert.ToInt32(Scalar(db, "EXEC sp_UpdateApptChargeType 5, 9, '2020-03-01', '2020-03-31'")))
            Assert.Equal(1, Convert.ToInt32(Scalar(db, "SELECT COUNT(*) FROM ClientTransactions WHERE TranId = 9")))
            Assert.Equal(1, Convert.ToInt32(Scalar(db, "SELECT COUNT(*) FROM DRARITECAnnouncements WHERE Msgid = 7")))
        End Using
    End Sub

    <Fact>
    Public Sub DownTo1104_RemovesAnnouncementsTable()
        Using db As New TestDatabase()
            ' Moves the schema down so that 1104 is the latest migration applied.
            db.Migrate(1104)

            Assert.Equal(1104L, Convert.ToInt64(Scalar(db, "SELECT MAX(Version) FROM SchemaInfo")))
            Assert.Equal("1104", Scalar(db, "SELECT DfltValue FROM DefaultFieldValues WHERE DfltFieldName='Version'"))
            ' Querying a table that was dropped raises a SqlException.
            Assert.Throws(Of SqlException)(Sub() Scalar(db, "SELECT COUNT(*) FROM DRARITECAnnouncements"))
            ' 1104 itself stays: its procedure still runs.
            Assert.Equal(0, Convert.ToInt32(Scalar(db, "EXEC sp_UpdateApptChargeType 1, 2, '2020-01-01', '2020-12-31'")))
        End Using
    End Sub

    <Fact>
    Public Sub DownTo903AndUpAgain_ReappliesAndKeepsTheAcceptAssignFlag()
        Using db As New TestDatabase()
            ' The row is inserted before going down, so the flag has to survive migration 903's
            ' down step and the following up steps.
            Scalar(db, "INSERT INTO ClientInsurancePolicies (ClntId, InsrId, CPolAcceptAssign) VALUES (1, 1, 'Y')")
            db.Migrate(903)
            ' Migrate(Nothing) runs back up through every migration.
            db.Migrate(Nothing)

            Assert.Equal("Y", Scalar(db, "SELECT CPolAcceptAssign FROM ClientInsurancePolicies"))
        End Using
    End Sub

    <Fact>
    Public Sub UpTo1003_SecondaryClaimsFillTheSecondDateAndKeepThePrimeDate()
        Using db As New TestDatabase()
            ' Stops at 1002 so that the claim rows can be arranged before 1003 converts them.
            db.Migrate(1002)
            Dim iPrime As Integer = Insert(db, "INSERT INTO ClientInsurancePolicies (CPolType) VALUES (@p0)", "P")
            Dim iSecond As Integer = Insert(db, "INSERT INTO ClientInsurancePolicies (CPolType) VALUES (@p0)", "S")
            ' Both transactions get ClaimSubmStatus 1. They differ only in whether their secondary
            ' claim is on paper or electronic.
            Dim iPaperTrn As Integer = Insert(db, "INSERT INTO ClientTransactions (ClaimSubmStatus) VALUES (@p0)", 1)
            Dim iElecTrn As Integer = Insert(db, "INSERT INTO ClientTransactions (ClaimSubmStatus) VALUES (@p0)", 1)
            Dim strDist As String = "INSERT INTO CtrnChargeDistributions (CtrnId, CPolId, CCDiType) VALUES (@p0, @p1, 1)"
            Dim strLine As String = "INSERT INTO PaperClaimServiceLines (BillingKey, OTDistID) VALUES (@p0, @p1)"

            ' Both transactions: paper claim to the primary policy, batch of 3 March.
            Dim iKey As Integer = Insert(db, "INSERT INTO PaperClaimHeader (BatchDate) VALUES (@p0)", #3/3/2020#)
            ' Each Insert returns the new key that the next row points at: header, then billing
            ' with its destination policy, then service line.
            iKey = Insert(db, "INSERT INTO PaperClaimBilling (HeaderKey, OTDestPolID) VALUES (@p0, @p1)", iKey, iPrime)
            ' The inner Insert creates the distribution that ties the transaction to the policy.
            ' Its id becomes the service line's OTDistID.
            Insert(db, strLine, iKey, Insert(db, strDist, iPaperTrn, iPrime))
            Insert(db, strLine, iKey, Insert(db, strDist, iElecTrn, iPrime))
            ' The first: paper claim to the secondary policy, batch of 9 March.
            iKey = Insert(db, "INSERT INTO PaperClaimHeader (BatchDate) VALUES (@p0)", #3/9/2020#)
            iKey = Insert(db, "INSERT INTO PaperClaimBilling (HeaderKey, OTDestPolID) VALUES (@p0, @p1)", iKey, iSecond)
            Insert(db, strLine, iKey, Insert(db, strDist, iPaperTrn, iSecond))
            ' The second: electronic claim to the secondary policy, interchange of 12 March.
            iKey = Insert(db, "INSERT INTO EClaimInterchange (DateCreated) VALUES (@p0)", #3/12/2020#)
            ' Each electronic claim table is keyed to the identity of the one before it. The
            ' destination policy sits on the subscriber row.
            iKey = Insert(db, "INSERT INTO EClaimFuncGroup (Interkey) VALUES (@p0)", iKey)
            iKey = Insert(db, "INSERT INTO EClaimHeader (Groupkey) VALUES (@p0)", iKey)
            iKey = Insert(db, "INSERT INTO EClaimBillingInfo (Headerkey) VALUES (@p0)", iKey)
            iKey = Insert(db, "INSERT INTO EClaimSubscriberInfo (BillingKey, OTDestPolID) VALUES (@p0, @p1)", iKey, iSecond)
            iKey = Insert(db, "INSERT INTO EClaimDetails (Subscriberkey) VALUES (@p0)", iKey)
            Insert(db, "INSERT INTO EClaimServiceInfo (Claimskey, OTDistID) VALUES (@p0, @p1)", iKey, Insert(db, strDist, iElecTrn, iSecond))

            ' Runs 1003 over the rows arranged above.
            db.Migrate(1003)

            Dim strPrime As String = "SELECT CtrnInsrFiledPrimeDate FROM ClientTransactions WHERE CtrnId = @p0"
            Dim str2nd As String = "SELECT CtrnInsrFiled2ndDate FROM ClientTransactions WHERE CtrnId = @p0"
            ' Both transactions take their prime date from the paper batch to the primary policy.
            ' Their second date comes from the secondary claim, which is the later paper batch for
            ' the first transaction and the electronic interchange for the second.
            Assert.Equal(#3/3/2020#, CDate(Scalar(db, strPrime, iPaperTrn)))
            Assert.Equal(#3/9/2020#, CDate(Scalar(db, str2nd, iPaperTrn)))
            Assert.Equal(#3/3/2020#, CDate(Scalar(db, strPrime, iElecTrn)))
            Assert.Equal(#3/12/2020#, CDate(Scalar(db, str2nd, iElecTrn)))
        End Using
    End Sub

End Class
