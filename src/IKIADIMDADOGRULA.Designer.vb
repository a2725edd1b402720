<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IKIADIMDADOGRULA
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.lblCodeCaption = New System.Windows.Forms.Label()
        Me.btnDogrula = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCaption = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnYenidenGonder = New System.Windows.Forms.Button()
        Me.lblRemainingTimeValue = New System.Windows.Forms.Label()
        Me.lblRemainingTimeCaption = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCode
        '
        Me.txtCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.txtCode.Location = New System.Drawing.Point(127, 93)
        Me.txtCode.MaxLength = 6
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(118, 21)
        Me.txtCode.TabIndex = 1
        '
        'lblCodeCaption
        '
        Me.lblCodeCaption.AutoSize = True
        Me.lblCodeCaption.Location = New System.Drawing.Point(23, 96)
        Me.lblCodeCaption.Name = "lblCodeCaption"
        Me.lblCodeCaption.Size = New System.Drawing.Size(86, 13)
        Me.lblCodeCaption.TabIndex = 2
        Me.lblCodeCaption.Text = "Doğrulama Kodu"
        '
        'btnDogrula
        '
        Me.btnDogrula.Location = New System.Drawing.Point(264, 93)
        Me.btnDogrula.Name = "btnDogrula"
        Me.btnDogrula.Size = New System.Drawing.Size(121, 23)
        Me.btnDogrula.TabIndex = 3
        Me.btnDogrula.Text = "Doğrula"
        Me.btnDogrula.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel1.Controls.Add(Me.lblCaption)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(434, 39)
        Me.Panel1.TabIndex = 5
        '
        'lblCaption
        '
        Me.lblCaption.AutoSize = True
        Me.lblCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblCaption.Location = New System.Drawing.Point(23, 14)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(184, 15)
        Me.lblCaption.TabIndex = 4
        Me.lblCaption.Text = "İki Adımlı Doğrulama İşlemi"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Linen
        Me.Panel2.Controls.Add(Me.lblInfo)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.btnDogrula)
        Me.Panel2.Controls.Add(Me.lblCodeCaption)
        Me.Panel2.Controls.Add(Me.txtCode)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(434, 219)
        Me.Panel2.TabIndex = 6
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.Red
        Me.lblInfo.Location = New System.Drawing.Point(23, 17)
        Me.lblInfo.MaximumSize = New System.Drawing.Size(350, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(45, 15)
        Me.lblInfo.TabIndex = 6
        Me.lblInfo.Text = "Label1"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel3.Controls.Add(Me.btnYenidenGonder)
        Me.Panel3.Controls.Add(Me.lblRemainingTimeValue)
        Me.Panel3.Controls.Add(Me.lblRemainingTimeCaption)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 169)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(434, 50)
        Me.Panel3.TabIndex = 4
        '
        'btnYenidenGonder
        '
        Me.btnYenidenGonder.Location = New System.Drawing.Point(264, 15)
        Me.btnYenidenGonder.Name = "btnYenidenGonder"
        Me.btnYenidenGonder.Size = New System.Drawing.Size(121, 23)
        Me.btnYenidenGonder.TabIndex = 5
        Me.btnYenidenGonder.Text = "Yeniden Gönder"
        Me.btnYenidenGonder.UseVisualStyleBackColor = True
        '
        'lblRemainingTimeValue
        '
        Me.lblRemainingTimeValue.AutoSize = True
        Me.lblRemainingTimeValue.Location = New System.Drawing.Point(170, 20)
        Me.lblRemainingTimeValue.Name = "lblRemainingTimeValue"
        Me.lblRemainingTimeValue.Size = New System.Drawing.Size(34, 13)
        Me.lblRemainingTimeValue.TabIndex = 6
        Me.lblRemainingTimeValue.Text = "05:00"
        '
        'lblRemainingTimeCaption
        '
        Me.lblRemainingTimeCaption.AutoSize = True
        Me.lblRemainingTimeCaption.Location = New System.Drawing.Point(23, 20)
        Me.lblRemainingTimeCaption.Name = "lblRemainingTimeCaption"
        Me.lblRemainingTimeCaption.Size = New System.Drawing.Size(141, 13)
        Me.lblRemainingTimeCaption.TabIndex = 5
        Me.lblRemainingTimeCaption.Text = "Onaylamak İçin Kalan Süre :"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'IKIADIMDADOGRULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 258)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "IKIADIMDADOGRULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCode As TextBox
    Friend WithEvents lblCodeCaption As Label
    Friend WithEvents btnDogrula As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblCaption As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents btnYenidenGonder As Button
    Friend WithEvents lblRemainingTimeValue As Label
    Friend WithEvents lblRemainingTimeCaption As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents lblInfo As Label
End Class
