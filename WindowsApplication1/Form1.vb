Public Class Form1

    Private Sub PredracunBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PredracunBindingNavigatorSaveItem.Click
        ' Commits edits still pending in controls and current rows; without this, Update skips the
        ' latest edit.
        Me.WriteActiveControl()
        Me.KupciBindingSource.EndEdit()
        Me.PredracunBindingSource.EndEdit()
        Me.VrataBindingSource.EndEdit()
        ' Saves Kupci, then Predracun, then Vrata, because Predracun rows carry a KupacID and
        ' Vrata rows carry a RacunID.
        Me.KupciTableAdapter.Update(Me.PodatciDataSet)
        Me.PredracunTableAdapter.Update(Me.PodatciDataSet)
        Me.VrataTableAdapter.Update(Me.PodatciDataSet)
        ' Shows the keys that the database gave the new rows; Mono's bindings don't refresh by themselves.
        Me.KupciBindingSource.ResetBindings(False)
        Me.PredracunBindingSource.ResetBindings(False)
        MsgBox("uredu")

    End Sub

    Private Sub WriteActiveControl() Handles BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click, BindingNavigatorAddNewItem.Click, BindingNavigatorDeleteItem.Click
        ' Writes the focused control's value to its row, as .NET's Validate does before Save and
        ' before each navigator button acts; Mono's does neither. A value that the row refuses
        ' stays out of it, as with Validate.
        If Me.ActiveControl IsNot Nothing Then
            For Each binding As System.Windows.Forms.Binding In Me.ActiveControl.DataBindings
                Try
                    binding.WriteValue()
                Catch ex As System.Exception
                End Try
            Next
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.DatumDateTimePicker.DataBindings("Value").Format, AddressOf Me.Datum_Format
        AddHandler Me.DatumIsporukeDateTimePicker.DataBindings("Value").Format, AddressOf Me.Datum_Format
        ' A new invoice holds the date that its pickers show, today, so that Save doesn't leave it without one.
        Me.PodatciDataSet.Predracun.DatumColumn.DefaultValue = Date.Today
        Me.PodatciDataSet.Predracun.DatumIsporukeColumn.DefaultValue = Date.Today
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

    Private Sub BindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles KupciBindingSource.ListChanged, PredracunBindingSource.ListChanged, VrataBindingSource.ListChanged
        ' Mono's BindingSource.AddNew stays on the row that was current: move to the new row, so
        ' that the buttons and the navigator's Add new fill in the new row, not the one before it.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso sender(e.NewIndex).IsNew Then
            sender.Position = e.NewIndex
        End If

    End Sub

    Private Sub Datum_Format(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' A DateTimePicker has no empty date: an invoice without one shows today. Under Mono a NULL
        ' date would throw here and stop the form from showing the rest of the invoice.
        If e.Value Is System.DBNull.Value Then
            e.Value = Date.Today
        End If

    End Sub
End Class
