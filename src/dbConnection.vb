Imports MySqlConnector

''' <summary>
''' The forms' data access, to the database server named by the connection string "PRIVIREL" in App.config.
''' Values that a query takes as parameters are named @p0, @p1, ... in their order.
''' </summary>
Public Class dbConnection
    Private ReadOnly connectionString As String

    Public Sub New()
        connectionString = Configuration.ConfigurationManager.ConnectionStrings("PRIVIREL").ConnectionString
    End Sub

    ''' <summary>True when the database server answers.</summary>
    Public Function Test() As Boolean
        Try
            Using con As New MySqlConnection(connectionString)
                con.Open()
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Function ExecuteSelectQuery(ByVal query As String, ByVal ParamArray values() As Object) As DataSet
        Dim ds As New DataSet()
        Using con As New MySqlConnection(connectionString)
            Using da As New MySqlDataAdapter(NewCommand(query, con, values))
                da.Fill(ds)
            End Using
        End Using
        Return ds
    End Function

    Public Function ExecuteNonQuery(ByVal query As String, ByVal ParamArray values() As Object) As Integer
        Using con As New MySqlConnection(connectionString)
            con.Open()
            Return NewCommand(query, con, values).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The number that SELECT COUNT(column) FROM table, followed by the condition, gives.</summary>
    Public Function GetCount(ByVal table As String, ByVal column As String, ByVal condition As String) As Integer
        Dim ds As DataSet = ExecuteSelectQuery("SELECT COUNT(" & column & ") FROM " & table & condition)
        Return Convert.ToInt32(ds.Tables(0).Rows(0)(0))
    End Function

    Private Function NewCommand(ByVal query As String, ByVal con As MySqlConnection, ByVal values() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(query, con)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return cmd
    End Function
End Class
