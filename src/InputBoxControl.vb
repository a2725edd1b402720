''' <summary>
''' Shows the caption and description passed to the constructor, and closes with OK or Cancel from
''' its two buttons through the Close overload. That overload sets DialogResult before closing, so
''' callers can read the choice afterward. The language argument is kept in the public field dil_.
''' </summary>
Public Class InputBoxControl
    Public dil_ As String = ""

    Private Sub ButtonTamam_Click(sender As Object, e As EventArgs) Handles ButtonTamam.Click
        Me.Close(DialogResult.OK)
    End Sub

    Private Sub ButtonVazgec_Click(sender As Object, e As EventArgs) Handles ButtonVazgec.Click
        Me.Close(DialogResult.Cancel)
    End Sub

    Private Const minLabelWidth As Integer = 52
    Private Const defaultCtrlWidth As Integer = 80
    Private Const defaultRowCount As Integer = 2

    Public Sub New(baslik As String, aciklama As String, dil As String)
        InitializeComponent()
        Me.Text = baslik
        Me.BarStaticItemBaslik.Text = baslik
        Me.LabelAciklama.Text = aciklama
        dil_ = dil
    End Sub

    Public Sub Close(result As DialogResult)
        Me.DialogResult = result

        MyBase.Close()
    End Sub
End Class
