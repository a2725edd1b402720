''' <summary>
''' Closes the dialog as accepted when the keyboard control raises its text-entered event, or as
''' cancelled from Button4.
''' </summary>
Public Class EKRANKLAVYESI

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub MyKeyboard1_YaziYazildi(yazi As String) Handles MyKeyboard1.YaziYazildi
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
