Public Class Form1

    Private Sub PredracunBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PredracunBindingNavigatorSaveItem.Click
        ' Commits edits still pending in controls and current rows; without this, Update skips the
        ' latest edit.
        Me.Validate()
        Me.KupciBindingSource.EndEdit()
        Me.PredracunBindingSource.EndEdit()
        Me.VrataBindingSource.EndEdit()
        ' Saves Kupci, then Predracun, then Vrata, because Predracun rows carry a KupacID and
        ' Vrata rows carry a RacunID.
        Me.KupciTableAdapter.Update(Me.PodatciDataSet)
        Me.PredracunTableAdapter.Update(Me.PodatciDataSet)
        Me.VrataTableAdapter.Update(Me.PodatciDataSet)
        MsgBox("uredu")

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VrataTableAdapter.Fill(Me.PodatciDataSet.Vrata)
        Me.KupciTableAdapter.Fill(Me.PodatciDataSet.Kupci)
        Me.PredracunTableAdapter.Fill(Me.PodatciDataSet.Predracun)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.KupciBindingSource.AddNew()
        Me.PredracunBindingSource.AddNew()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Both tabs bind to VrataBindingSource, so Button3 adds to this same list.
        Me.VrataBindingSource.AddNew()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.VrataBindingSource.AddNew()

    End Sub
End Class
