Imports System.Windows.Forms
Imports NUnit.Framework
Imports WindowsApplication1

' Form1 against the database, driven as a user does it.
<TestFixture, Apartment(Threading.ApartmentState.STA), SetCulture("en-US")>
Public Class FormTests

    Private form As Form1

    <SetUp>
    Public Sub Open()
        Database.Seed()
        form = New Form1
        form.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub Close()
        form.Close()
    End Sub

    <Test>
    Public Sub StartShowsTheDatabasesRows()
        Assert.AreEqual(2, form.PodatciDataSet.Kupci.Count)
        Assert.AreEqual(3, form.PodatciDataSet.Predracun.Count)
        Assert.AreEqual(2, form.PodatciDataSet.Vrata.Count)
        Assert.AreEqual({"1", "Ana", "Horvat", "Ilica 1", "01111", "Zagreb", "ana@example.com"},
                        {form.KupacIDTextBox1.Text, form.ImeTextBox.Text, form.PrezimeTextBox.Text, form.AdresaTextBox.Text, form.TelefonTextBox.Text, form.GradTextBox.Text, form.EmailTextBox.Text})
        Assert.AreEqual({"1", "1", "100.00", "5"}, {form.RacunIDTextBox.Text, form.KupacIDTextBox.Text, form.IznosTextBox.Text, form.PopustTextBox.Text})
        Assert.AreEqual(New Date(2026, 1, 5), form.DatumDateTimePicker.Value)
        Assert.AreEqual(New Date(2026, 1, 20), form.DatumIsporukeDateTimePicker.Value)
        Assert.AreEqual({"1", "Ulazna", "200", "80", "3"}, {form.RacunIDTextBox1.Text, form.NazivVrataTextBox.Text, form.VisinaVrataTextBox.Text, form.SirinaVrataTextBox.Text, form.BrojHorizontalaTextBox.Text})
    End Sub
End Class
