Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' Builds a database from empty with every migration, then moves it back down.
''' </summary>
Public Class MigrationTests

    Private Shared Function Scalar(ByVal db As TestDatabase, ByVal sql As String) As Object
        Using cnn As New SqlConnection(db.ConnectionString)
            cnn.Open()
            Using cmd As New SqlCommand(sql, cnn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    <Fact>
    Public Sub UpToLastVersion_LateProcedureRuns()
        Using db As New TestDatabase()
            Dim lLast As Long = GetType(script1105).Assembly.GetTypes().
                Select(Function(t) CType(Attribute.GetCustomAttribute(t, GetType(Migrator.Framework.MigrationAttribute)), Migrator.Framework.MigrationAttribute)).
                Where(Function(a) a IsNot Nothing).Max(Function(a) a.Version)
            Assert.Equal(lLast, Convert.ToInt64(Scalar(db, "SELECT MAX(Version) FROM SchemaInfo")))
            Assert.Equal(lLast.ToString(), Scalar(db, "SELECT DfltValue FROM DefaultFieldValues WHERE DfltFieldName='Version'"))

            ' 1105's table takes a row; 1104's procedure moves a scheduled charge in the date range.
            Scalar(db, "INSERT INTO DRARITECAnnouncements (UserID, Msgid) VALUES ('u1', 7)")
            Scalar(db, "INSERT INTO ClientTransactions (ClntId, TranId, CtrnDate, CtrnStatus) VALUES (1, 5, '2020-03-02', 's')")
            Assert.Equal(1, Convert.ToInt32(Scalar(db, "EXEC sp_UpdateApptChargeType 5, 9, '2020-03-01', '2020-03-31'")))
            Assert.Equal(1, Convert.ToInt32(Scalar(db, "SELECT COUNT(*) FROM ClientTransactions WHERE TranId = 9")))
            Assert.Equal(1, Convert.ToInt32(Scalar(db, "SELECT COUNT(*) FROM DRARITECAnnouncements WHERE Msgid = 7")))
        End Using
    End Sub

    <Fact>
    Public Sub DownTo1104_RemovesAnnouncementsTable()
        Using db As New TestDatabase()
            db.Migrate(1104)

            Assert.Equal(1104L, Convert.ToInt64(Scalar(db, "SELECT MAX(Version) FROM SchemaInfo")))
            Assert.Equal("1104", Scalar(db, "SELECT DfltValue FROM DefaultFieldValues WHERE DfltFieldName='Version'"))
            Assert.Throws(Of SqlException)(Sub() Scalar(db, "SELECT COUNT(*) FROM DRARITECAnnouncements"))
            ' 1104 itself stays: its procedure still runs.
            Assert.Equal(0, Convert.ToInt32(Scalar(db, "EXEC sp_UpdateApptChargeType 1, 2, '2020-01-01', '2020-12-31'")))
        End Using
    End Sub

    <Fact>
    Public Sub DownTo903AndUpAgain_ReappliesAndKeepsTheAcceptAssignFlag()
        Using db As New TestDatabase()
            Scalar(db, "INSERT INTO ClientInsurancePolicies (ClntId, InsrId, CPolAcceptAssign) VALUES (1, 1, 'Y')")
            db.Migrate(903)
            db.Migrate(Nothing)

            Assert.Equal("Y", Scalar(db, "SELECT CPolAcceptAssign FROM ClientInsurancePolicies"))
        End Using
    End Sub

End Class
