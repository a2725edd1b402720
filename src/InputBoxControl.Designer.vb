<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputBoxControl
    Inherits System.Windows.Forms.Form

    'Form, bileşen listesini temizlemek için Dispose işlemi uygular.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı'nı kullanarak değiştirebilirsiniz.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InputBoxControl))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelAciklama = New System.Windows.Forms.Label()
        Me.BarStaticItemBaslik = New System.Windows.Forms.Label()
        Me.TextBoxDeger = New System.Windows.Forms.TextBox()
        Me.ButtonTamam = New System.Windows.Forms.Button()
        Me.ButtonVazgec = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.LabelAciklama)
        Me.Panel1.Controls.Add(Me.BarStaticItemBaslik)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'LabelAciklama
        '
        resources.ApplyResources(Me.LabelAciklama, "LabelAciklama")
        Me.LabelAciklama.Name = "LabelAciklama"
        '
        'BarStaticItemBaslik
        '
        resources.ApplyResources(Me.BarStaticItemBaslik, "BarStaticItemBaslik")
        Me.BarStaticItemBaslik.Name = "BarStaticItemBaslik"
        '
        'TextBoxDeger
        '
        resources.ApplyResources(Me.TextBoxDeger, "TextBoxDeger")
        Me.TextBoxDeger.Name = "TextBoxDeger"
        '
        'ButtonTamam
        '
        resources.ApplyResources(Me.ButtonTamam, "ButtonTamam")
        Me.ButtonTamam.Name = "ButtonTamam"
        Me.ButtonTamam.UseVisualStyleBackColor = True
        '
        'ButtonVazgec
        '
        resources.ApplyResources(Me.ButtonVazgec, "ButtonVazgec")
        Me.ButtonVazgec.Name = "ButtonVazgec"
        Me.ButtonVazgec.UseVisualStyleBackColor = True
        '
        'InputBoxControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ButtonVazgec)
        Me.Controls.Add(Me.ButtonTamam)
        Me.Controls.Add(Me.TextBoxDeger)
        Me.Controls.Add(Me.Panel1)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InputBoxControl"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LabelAciklama As Label
    Friend WithEvents BarStaticItemBaslik As Label
    Friend WithEvents TextBoxDeger As TextBox
    Friend WithEvents ButtonTamam As Button
    Friend WithEvents ButtonVazgec As Button
End Class
