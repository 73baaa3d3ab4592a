'''<summary>
'''A branch's invoices and schools, in the MariaDB database named by the branch's subdomain, on the server of
'''App.config's connection string "myDataVouchers".
'''</summary>
Public Class InvoiceService
    Private ReadOnly Subdomain As String

    'Every caller passes String.Empty for the last two, and nothing reads them.
    Public Sub New(Subdomain As String, Reserved1 As String, Reserved2 As String)
        Me.Subdomain = Subdomain
    End Sub

    Private Shared Function Connect(Subdomain As String) As MySqlConnection
        Dim Builder As New MySqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings("myDataVouchers").ConnectionString)
        Builder.Database = Subdomain
        Return New MySqlConnection(Builder.ConnectionString)
    End Function

    Public Function FetchSchools(Subdomain As String) As dsSchools
        Dim Result As New dsSchools()
        Using Connection As MySqlConnection = Connect(Subdomain), Adapter As New MySqlDataAdapter("SELECT SCHOOL_ID, NAME FROM SCHOOLS ORDER BY NAME", Connection)
            Adapter.Fill(Result, "SCHOOLS")
        End Using
        Return Result
    End Function

    'The invoices that have no Mark from myDATA yet: of the school, or of all schools when SchoolId is 0.
    Public Function FetchPreviousInvoices(SchoolId As Integer) As dsAADE_Invoices
        Dim Result As New dsAADE_Invoices()
        Dim Columns As String = String.Join(", ", Result.Invoices.Columns.Cast(Of DataColumn).Select(Function(Column) Column.ColumnName))
        Using Connection As MySqlConnection = Connect(Subdomain), Adapter As New MySqlDataAdapter("SELECT " & Columns & " FROM Invoices WHERE (Mark IS NULL OR Mark = '') AND (@SchoolID = 0 OR SCHOOL_ID = @SchoolID) ORDER BY InvoiceDate, InvoiceID", Connection)
            Adapter.SelectCommand.Parameters.AddWithValue("@SchoolID", SchoolId)
            Adapter.Fill(Result.Invoices)
        End Using
        Return Result
    End Function

    Public Sub UpdatePrevious(InvoiceId As Long, MyDataSent As Boolean)
        Using Connection As MySqlConnection = Connect(Subdomain), Command As New MySqlCommand("UPDATE Invoices SET MyDataSent = @MyDataSent WHERE InvoiceID = @InvoiceID", Connection)
            Command.Parameters.AddWithValue("@MyDataSent", MyDataSent)
            Command.Parameters.AddWithValue("@InvoiceID", InvoiceId)
            Connection.Open()
            Command.ExecuteNonQuery()
        End Using
    End Sub
End Class
