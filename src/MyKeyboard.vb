''' <summary>
''' Ekran klavyesi: tuşlar TextBox1'e yazar, Enter yazılan metni YaziYazildi ile geri verir.
''' SifreYaziliyor True iken TextBox1 maskelenir.
''' </summary>
Public Class MyKeyboard
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised with the whole TextBox1 text, both by the on-screen Enter key and by the physical
    ''' Enter key pressed inside TextBox1, so a listener gets one event for either path.
    ''' </summary>
    Public Event YaziYazildi(yazi As String)

    Friend WithEvents TextBox1 As New System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shift state, flipped by ShiftDegistir; it decides whether letter keys show and type upper or
    ''' lower case.
    ''' </summary>
    Private buyukHarf As Boolean = False
    ''' <summary>
    ''' Holds only the letter keys, so Shift relabels them and leaves digits and punctuation
    ''' untouched.
    ''' </summary>
    Private ReadOnly harfTuslari As New List(Of Button)
    ''' <summary>
    ''' Turkish casing maps i to İ and ı to I, so pressing Shift twice gives back every original
    ''' label, including both i keys.
    ''' </summary>
    Private ReadOnly tr As New Globalization.CultureInfo("tr-TR")

    Private Shared ReadOnly satirlar() As String = {"1234567890-*", "qwertyuıopğü", "asdfghjklşi,", "zxcvbnmöç.@", "!#$%&/()=?_+"}

    Public Sub New()
        Me.Size = New Size(1002, 426)
        TextBox1.Font = New Font("Microsoft Sans Serif", 27.75!, FontStyle.Bold)
        TextBox1.Location = New Point(6, 6)
        TextBox1.Size = New Size(990, 49)
        Me.Controls.Add(TextBox1)

        For r As Integer = 0 To satirlar.Length - 1
            For c As Integer = 0 To satirlar(r).Length - 1
                ' Each row starts 20 px further right than the one above it; for example row 1,
                ' column 2 lands at x = 6 + 20 + 2 * 76 = 178, y = 62 + 60 = 122.
                Dim tus As Button = TusEkle(satirlar(r)(c).ToString, 6 + r * 20 + c * 76, 62 + r * 60, 74)
                ' The text typed is read from the clicked button at click time, so after Shift the
                ' uppercase label is what gets inserted.
                AddHandler tus.Click, Sub(s As Object, e As EventArgs) Yaz(CType(s, Button).Text)
                If Char.IsLetter(satirlar(r)(c)) Then harfTuslari.Add(tus)
            Next
        Next
        AddHandler TusEkle("Shift", 6, 62 + 5 * 60, 150).Click, Sub() ShiftDegistir()
        AddHandler TusEkle(" ", 160, 62 + 5 * 60, 460).Click, Sub() Yaz(" ")
        AddHandler TusEkle("←", 624, 62 + 5 * 60, 150).Click, Sub() Sil()
        AddHandler TusEkle("Enter", 778, 62 + 5 * 60, 218).Click, Sub() RaiseEvent YaziYazildi(TextBox1.Text)
    End Sub

    Private Function TusEkle(yazi As String, x As Integer, y As Integer, genislik As Integer) As Button
        Dim tus As New Button With {.Text = yazi, .Location = New Point(x, y), .Size = New Size(genislik, 56), .TabStop = False,
                                    .Font = New Font("Microsoft Sans Serif", 18.0!, FontStyle.Bold)}
        Me.Controls.Add(tus)
        Return tus
    End Function

    Public Property SifreYaziliyor As Boolean
        Get
            Return TextBox1.PasswordChar <> Chr(0)
        End Get
        Set(value As Boolean)
            TextBox1.PasswordChar = If(value, "*"c, Chr(0))
        End Set
    End Property

    Private Sub Yaz(yazi As String)
        Dim bas As Integer = TextBox1.SelectionStart
        TextBox1.Text = TextBox1.Text.Remove(bas, TextBox1.SelectionLength).Insert(bas, yazi)
        ' Assigning Text moves the caret, so it is set back to just after the inserted text.
        TextBox1.SelectionStart = bas + yazi.Length
    End Sub

    Private Sub Sil()
        Dim bas As Integer = TextBox1.SelectionStart
        ' With a selection, Backspace deletes the selection; otherwise it removes the character
        ' left of the caret and does nothing when the caret is at 0.
        If TextBox1.SelectionLength > 0 Then
            Yaz("")
        ElseIf bas > 0 Then
            TextBox1.Text = TextBox1.Text.Remove(bas - 1, 1)
            TextBox1.SelectionStart = bas - 1
        End If
    End Sub

    Private Sub ShiftDegistir()
        buyukHarf = Not buyukHarf
        For Each tus As Button In harfTuslari
            tus.Text = If(buyukHarf, tus.Text.ToUpper(tr), tus.Text.ToLower(tr))
        Next
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps the Enter key from being handled any further by the
            ' TextBox.
            e.SuppressKeyPress = True
            RaiseEvent YaziYazildi(TextBox1.Text)
        End If
    End Sub

End Class
