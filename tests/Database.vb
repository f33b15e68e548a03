Imports System.Configuration
Imports System.IO
Imports Npgsql
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests' access to the database that the README start brought up: Reset lays the schema
''' and seed again, Scalar reads one value.
''' </summary>
Public Module Database

    Private Function Connect() As NpgsqlConnection
        Dim con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("PharmacyStore").ConnectionString)
        con.Open()
        Return con
    End Function

    Public Sub Reset()
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PharmacyStore.sql")))
    End Sub

    Public Sub Execute(ByVal sql As String)
        Using con As NpgsqlConnection = Connect(), cmd As New NpgsqlCommand(sql, con)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(ByVal sql As String) As String
        Using con As NpgsqlConnection = Connect(), cmd As New NpgsqlCommand(sql, con)
            Return Convert.ToString(cmd.ExecuteScalar(), Globalization.CultureInfo.InvariantCulture)
        End Using
    End Function
End Module
