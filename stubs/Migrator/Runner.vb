' Stands in for the Migrator console runner: applies the migrations of an assembly up or down and keeps the applied versions in SchemaInfo.
Imports System.Data.SqlClient
Imports System.Reflection
Imports Migrator.Framework

Namespace Migrator

    ''' <summary>
    ''' Migrator.exe "connection string" migrations.dll [version]: without a version every migration
    ''' not yet applied runs Up in ascending order; with one, the database moves up or down to it
    ''' (Down runs in descending order). Each migration runs in its own transaction.
    ''' </summary>
    Public Module Runner

        Public Function Main(ByVal args As String()) As Integer
            If args.Length < 2 Then
                Console.Error.WriteLine("Usage: Migrator.exe ""<connection string>"" <migrations assembly> [version]")
                Return 2
            End If
            Try
                Dim lTarget As Long? = Nothing
                If args.Length > 2 Then lTarget = Long.Parse(args(2))
                Migrate(args(0), args(1), lTarget)
                Return 0
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                Return 1
            End Try
        End Function

        ''' <summary>
        ''' Moves the database to the target version, or to the last migration when none is given.
        ''' </summary>
        Public Sub Migrate(ByVal connectionString As String, ByVal assemblyPath As String, ByVal target As Long?)
            Dim dicMigrations As New SortedDictionary(Of Long, Type)
            For Each t As Type In Assembly.LoadFrom(assemblyPath).GetTypes()
                Dim attr = CType(Attribute.GetCustomAttribute(t, GetType(MigrationAttribute)), MigrationAttribute)
                If attr IsNot Nothing AndAlso GetType(Migration).IsAssignableFrom(t) AndAlso Not t.IsAbstract Then
                    dicMigrations.Add(attr.Version, t)
                End If
            Next
            Dim lTarget As Long = If(target.HasValue, target.Value, If(dicMigrations.Count > 0, dicMigrations.Keys.Max(), 0))

            Using cnn As New SqlConnection(connectionString)
                cnn.Open()
                Dim provider As New SqlServerTransformationProvider(cnn)
                If Not provider.TableExists("SchemaInfo") Then
                    provider.ExecuteNonQuery("CREATE TABLE [SchemaInfo] ([Version] BIGINT NOT NULL)")
                End If
                Dim lstApplied As New List(Of Long)
                Using cmd As New SqlCommand("SELECT Version FROM SchemaInfo", cnn)
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        While dr.Read()
                            lstApplied.Add(Convert.ToInt64(dr.GetValue(0)))
                        End While
                    End Using
                End Using

                For Each lVersion As Long In dicMigrations.Keys.Where(Function(v) v <= lTarget AndAlso Not lstApplied.Contains(v)).ToList()
                    Run(cnn, provider, lVersion, dicMigrations(lVersion), True)
                Next
                For Each lVersion As Long In lstApplied.Where(Function(v) v > lTarget).OrderByDescending(Function(v) v).ToList()
                    If Not dicMigrations.ContainsKey(lVersion) Then
                        Throw New InvalidOperationException("Migration " & lVersion & " is applied but not in " & assemblyPath)
                    End If
                    Run(cnn, provider, lVersion, dicMigrations(lVersion), False)
                Next
            End Using
        End Sub

        Private Sub Run(ByVal cnn As SqlConnection, ByVal provider As SqlServerTransformationProvider, ByVal version As Long, ByVal migrationType As Type, ByVal up As Boolean)
            Console.WriteLine(If(up, "Up   ", "Down ") & version & " " & migrationType.Name)
            Dim migration = CType(Activator.CreateInstance(migrationType), Migration)
            migration.Database = provider
            Using trn As SqlTransaction = cnn.BeginTransaction()
                provider.Transaction = trn
                Try
                    If up Then
                        migration.Up()
                    Else
                        ' A migration that does not override Down runs the base class's empty Down
                        ' here, so only its SchemaInfo row is deleted. In Migrator.NET, Down is
                        ' abstract and every migration must implement it.
                        migration.Down()
                    End If
                    Using cmd As New SqlCommand(If(up, "INSERT INTO SchemaInfo (Version) VALUES (@Version)", "DELETE FROM SchemaInfo WHERE Version = @Version"), cnn, trn)
                        cmd.Parameters.AddWithValue("@Version", version)
                        cmd.ExecuteNonQuery()
                    End Using
                    trn.Commit()
                Catch
                    trn.Rollback()
                    Throw
                Finally
                    provider.Transaction = Nothing
                End Try
            End Using
        End Sub

    End Module

End Namespace
