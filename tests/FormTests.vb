Imports System.Windows.Forms
Imports NUnit.Framework
Imports WindowsApplication1

' Each job of Form1, driven as a user does it, against the database.
<TestFixture, Apartment(Threading.ApartmentState.STA), SetCulture("en-US")>
Public Class FormTests

    ''' <summary>
    ''' A fresh Form1 for each test, made and shown in Open and closed in Close, so no edit or
    ''' position carries over between tests.
    ''' </summary>
    Private form As Form1

    <SetUp>
    Public Sub Open()
        ' Seeding first gives each test the same two customers, three invoices and two doors, and
        ' the ids the tests expect for new rows (3 for a customer, 4 and 5 for invoices) follow
        ' those seeded rows.
        Database.Seed()
        form = New Form1
        form.Show()
        ' Lets the shown form handle its pending window messages before a test reads or drives its
        ' controls.
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub Close()
        form.Close()
    End Sub

    ' Focuses the control and enters the value, as a user does; leaving it for the next one saves it to the row.
    Private Sub Enter(ByVal box As Control, ByVal value As Object)
        box.Focus()
        ' A picker takes a Date through Value, and every other control takes the value through
        ' Text, so text boxes are given strings.
        If TypeOf box Is DateTimePicker Then
            CType(box, DateTimePicker).Value = value
        Else
            box.Text = value
        End If
    End Sub

    ' Clicks Save and closes the message box that it ends with; returns whether that box was shown.
    Private Function Save() As Boolean
        Dim shown As Boolean = False
        ' The timer ticks on the UI thread while the save's modal message box runs its own loop,
        ' so it can close that box and let the click return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' ToArray copies the open forms first, because closing one
                                   ' changes Application.OpenForms while it is being walked; each
                                   ' tick closes every form but the test's, and the last one
                                   ' closed decides shown.
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(open) open IsNot form).ToArray()
                                       shown = box.GetType().Name.Contains("MessageBox")
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            form.PredracunBindingNavigatorSaveItem.PerformClick()
        Finally
            ' Stopped in Finally so a failing click leaves no timer closing forms afterwards.
            timer.Stop()
        End Try
        Return shown
    End Function

    <Test>
    Public Sub StartShowsTheDatabasesRows()
        Assert.AreEqual(2, form.PodatciDataSet.Kupci.Count)
        Assert.AreEqual(3, form.PodatciDataSet.Predracun.Count)
        Assert.AreEqual(2, form.PodatciDataSet.Vrata.Count)
        Assert.AreEqual({"1", "Ana", "Horvat", "Ilica 1", "01111", "Zagreb", "ana@example.com"},
                        {form.KupacIDTextBox1.Text, form.ImeTextBox.Text, form.PrezimeTextBox.Text, form.AdresaTextBox.Text, form.TelefonTextBox.Text, form.GradTextBox.Text, form.EmailTextBox.Text})
        ' The amount shows two decimals, so a seeded 100 reads as "100.00" under the en-US culture
        ' the fixture sets.
        Assert.AreEqual({"1", "1", "100.00", "5"}, {form.RacunIDTextBox.Text, form.KupacIDTextBox.Text, form.IznosTextBox.Text, form.PopustTextBox.Text})
        Assert.AreEqual(New Date(2026, 1, 5), form.DatumDateTimePicker.Value)
        Assert.AreEqual(New Date(2026, 1, 20), form.DatumIsporukeDateTimePicker.Value)
        Assert.AreEqual({"1", "Ulazna", "200", "80", "3"}, {form.RacunIDTextBox1.Text, form.NazivVrataTextBox.Text, form.VisinaVrataTextBox.Text, form.SirinaVrataTextBox.Text, form.BrojHorizontalaTextBox.Text})
    End Sub

    <Test>
    Public Sub NavigatorBrowsesTheInvoices()
        Dim shown As Func(Of String()) = Function() {form.BindingNavigatorPositionItem.Text, form.BindingNavigatorCountItem.Text, form.RacunIDTextBox.Text, form.IznosTextBox.Text}
        ' Moving to the next invoice ends the edit, so the 7 reaches row 0 of the data set without
        ' a save.
        Enter(form.PopustTextBox, "7")
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.AreEqual({"2", "of 3", "2", "200.50"}, shown())
        Assert.AreEqual(7, form.PodatciDataSet.Predracun(0).Popust)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.AreEqual({"3", "of 3", "3", "300.00"}, shown())
        Assert.AreEqual(New Date(2026, 3, 5), form.DatumDateTimePicker.Value)
        form.BindingNavigatorMovePreviousItem.PerformClick()
        Assert.AreEqual({"2", "of 3", "2", "200.50"}, shown())
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.AreEqual({"1", "of 3", "1", "100.00"}, shown())
    End Sub

    <Test>
    Public Sub Button1AddsACustomerWithAnInvoice()
        ' KupacID 3 is entered below to match the id that the new customer gets after the two
        ' seeded ones.
        form.Button1.PerformClick()
        Enter(form.ImeTextBox, "Marko")
        Enter(form.PrezimeTextBox, "Babic")
        Enter(form.AdresaTextBox, "Korzo 3")
        Enter(form.TelefonTextBox, "05133")
        Enter(form.GradTextBox, "Rijeka")
        Enter(form.EmailTextBox, "marko@example.com")
        Enter(form.KupacIDTextBox, "3")
        Enter(form.DatumDateTimePicker, New Date(2026, 4, 1))
        Enter(form.DatumIsporukeDateTimePicker, New Date(2026, 4, 15))
        Enter(form.IznosTextBox, "450.25")
        Enter(form.PopustTextBox, "2.5")
        Assert.IsTrue(Save())

        Dim kupci As String() = Database.Rows("SELECT * FROM Kupci")
        Dim predracun As String() = Database.Rows("SELECT * FROM Predracun")
        Assert.AreEqual("3|Marko|Babic|Korzo 3|05133|Rijeka|marko@example.com", kupci.Last())
        ' Dates read back through the invariant culture as month/day/year with a time; the amount
        ' keeps two decimals while the discount reads back as entered, 2.5.
        Assert.AreEqual("4|3|04/01/2026 00:00:00|04/15/2026 00:00:00|450.25|2.5", predracun.Last())
        Assert.AreEqual({3, 4}, {kupci.Length, predracun.Length})
        ' The ids the database gave the saved rows are what the form shows afterwards.
        Assert.AreEqual({"3", "4"}, {form.KupacIDTextBox1.Text, form.RacunIDTextBox.Text})
    End Sub

    <Test>
    Public Sub Button2AndButton3AddDoors()
        form.Button2.PerformClick()
        Enter(form.RacunIDTextBox1, "3")
        Enter(form.NazivVrataTextBox, "Balkonska")
        Enter(form.VisinaVrataTextBox, "220")
        Enter(form.SirinaVrataTextBox, "100")
        Enter(form.BrojHorizontalaTextBox, "5")
        Assert.IsTrue(Save())
        ' TabPage2 is selected before Button3 is clicked and its second set of door fields filled.
        form.TabControl1.SelectedTab = form.TabPage2
        form.Button3.PerformClick()
        Enter(form.RacunIDTextBox2, "3")
        Enter(form.NazivVrataTextBox1, "Garazna")
        Enter(form.VisinaVrataTextBox1, "240")
        Enter(form.SirinaVrataTextBox1, "300")
        Enter(form.BrojHorizontalaTextBox1, "6")
        Assert.IsTrue(Save())

        ' Both new doors belong to invoice 3, and the rows come back in the order they were
        ' inserted.
        Assert.AreEqual({"1|Ulazna|200|80|3", "2|Sobna|210|90|4", "3|Balkonska|220|100|5", "3|Garazna|240|300|6"}, Database.Rows("SELECT * FROM Vrata"))
    End Sub

    <Test>
    Public Sub EditsAreSavedToTheirRowsAndARefusedValueIsNot()
        ' Read before the edits, so the second customer can be checked as unchanged.
        Dim kupci As String() = Database.Rows("SELECT * FROM Kupci")
        Enter(form.ImeTextBox, "Anica")
        Enter(form.NazivVrataTextBox, "Ulazna hrastova")
        Enter(form.PopustTextBox, "7")
        ' "12a" is refused: the row keeps 100.00 while the discount 7 from the same invoice is
        ' saved, and Save still ends in its message box.
        Enter(form.IznosTextBox, "12a")
        Assert.IsTrue(Save())

        ' Edits in three tables all reach the database through one Save.
        Assert.AreEqual({"1|Anica|Horvat|Ilica 1|01111|Zagreb|ana@example.com", kupci(1)}, Database.Rows("SELECT * FROM Kupci"))
        Assert.AreEqual({"1|1|01/05/2026 00:00:00|01/20/2026 00:00:00|100.00|7", "2|2|02/05/2026 00:00:00|02/20/2026 00:00:00|200.50|0", "3|1|03/05/2026 00:00:00|03/20/2026 00:00:00|300.00|10"},
                        Database.Rows("SELECT * FROM Predracun"))
        Assert.AreEqual({"1|Ulazna hrastova|200|80|3", "2|Sobna|210|90|4"}, Database.Rows("SELECT * FROM Vrata"))
    End Sub

    <Test>
    Public Sub NavigatorAddsAndDeletesAnInvoice()
        form.BindingNavigatorAddNewItem.PerformClick()
        Enter(form.KupacIDTextBox, "2")
        Enter(form.IznosTextBox, "99")
        ' The cursor stays in Iznos, which Mono doesn't let go of while it is empty: it is filled first.
        form.BindingNavigatorAddNewItem.PerformClick()
        Enter(form.IznosTextBox, "98")
        Enter(form.KupacIDTextBox, "1")
        Assert.IsTrue(Save())
        ' The dates that the pickers show, today, are saved with each new invoice.
        Dim today As String = Convert.ToString(Date.Today, Globalization.CultureInfo.InvariantCulture)
        ' The discount was never entered, so it is saved as NULL and read back empty; the amounts
        ' come back with two decimals.
        Assert.AreEqual({"4|2|" & today & "|" & today & "|99.00|", "5|1|" & today & "|" & today & "|98.00|"}, Database.Rows("SELECT * FROM Predracun").Skip(3))
        Assert.AreEqual({4, 5}, form.PodatciDataSet.Predracun.Skip(3).Select(Function(row) row.RacunID))

        ' The current row is the last invoice added, id 5, so ids 1 to 4 remain.
        form.BindingNavigatorDeleteItem.PerformClick()
        Assert.IsTrue(Save())
        Assert.AreEqual({"1", "2", "3", "4"}, Database.Rows("SELECT RacunID FROM Predracun"))
    End Sub
End Class
