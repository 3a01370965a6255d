Imports NUnit.Framework
Imports WindowsApplication1
Imports WindowsApplication1.PodatciDataSetTableAdapters

' The rules of the table adapters that the form's jobs rest on.
<TestFixture>
Public Class TableAdapterTests

    <SetUp>
    Public Sub SetUp()
        Database.Seed()
    End Sub

    <Test>
    Public Sub AChangedDoorWithNullsIsSavedToThatOneRow()
        Database.Execute("TRUNCATE TABLE Vrata")
        ' Two identical rows with no value of their own to tell them apart, and NULL height and
        ' horizontals.
        Database.Execute("INSERT INTO Vrata (RacunID, NazivVrata, SirinaVrata) VALUES (1, @p0, 80), (1, @p0, 80)", "Ulazna")
        Dim dataSet As New PodatciDataSet
        Dim adapter As New VrataTableAdapter
        adapter.Fill(dataSet.Vrata)
        dataSet.Vrata(0).NazivVrata = "Sobna"
        dataSet.Vrata(0).VisinaVrata = 200

        ' Update counts one row, and only the first row changes, though the other row had the same
        ' values.
        Assert.AreEqual(1, adapter.Update(dataSet))
        Assert.AreEqual({"1|Sobna|200|80|", "1|Ulazna||80|"}, Database.Rows("SELECT * FROM Vrata ORDER BY NazivVrata"))
    End Sub

    <Test>
    Public Sub ClearBeforeFillDecidesWhetherFillKeepsTheRows()
        Dim dataSet As New PodatciDataSet
        Dim adapter As New VrataTableAdapter With {.ClearBeforeFill = False}
        ' Fill returns the two rows read; with ClearBeforeFill off a second Fill appends them
        ' again, making 4, and with it on the table is emptied first, back to 2.
        Assert.AreEqual(2, adapter.Fill(dataSet.Vrata))
        adapter.Fill(dataSet.Vrata)
        Assert.AreEqual(4, dataSet.Vrata.Count)
        adapter.ClearBeforeFill = True
        adapter.Fill(dataSet.Vrata)
        Assert.AreEqual(2, dataSet.Vrata.Count)
    End Sub
End Class
