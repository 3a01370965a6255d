Imports System.Globalization
Imports MySqlConnector

' The tests' access to the program's MariaDB database, through the program's own connection setting.
Public Module Database

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New MySqlConnection(WindowsApplication1.My.MySettings.Default.PodatciConnectionString)
            connection.Open()
            Using command As New MySqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Each row of the query as its values joined by "|", NULL as an empty value.
    Public Function Rows(ByVal sql As String) As String()
        Dim table As New DataTable
        Using adapter As New MySqlDataAdapter(sql, WindowsApplication1.My.MySettings.Default.PodatciConnectionString)
            adapter.Fill(table)
        End Using
        Return table.Rows.Cast(Of DataRow).Select(Function(row) String.Join("|", row.ItemArray.Select(Function(value) Convert.ToString(value, CultureInfo.InvariantCulture)))).ToArray()
    End Function

    ' Empties the three tables and puts in two customers, three invoices and two doors.
    Public Sub Seed()
        For Each table As String In {"Kupci", "Predracun", "Vrata"}
            Execute("TRUNCATE TABLE " & table)
        Next
        Execute("INSERT INTO Kupci (Ime, Prezime, Adresa, Telefon, Grad, Email) VALUES (@p0, @p1, @p2, @p3, @p4, @p5), (@p6, @p7, @p8, @p9, @p10, @p11)",
                "Ana", "Horvat", "Ilica 1", "01111", "Zagreb", "ana@example.com", "Ivo", "Kovac", "Riva 2", "02122", "Split", "ivo@example.com")
        Execute("INSERT INTO Predracun (KupacID, Datum, DatumIsporuke, Iznos, Popust) VALUES (1, @p0, @p1, 100, 5), (2, @p2, @p3, 200.5, 0), (1, @p4, @p5, 300, 10)",
                New Date(2026, 1, 5), New Date(2026, 1, 20), New Date(2026, 2, 5), New Date(2026, 2, 20), New Date(2026, 3, 5), New Date(2026, 3, 20))
        Execute("INSERT INTO Vrata VALUES (1, @p0, 200, 80, 3), (2, @p1, 210, 90, 4)", "Ulazna", "Sobna")
    End Sub
End Module
