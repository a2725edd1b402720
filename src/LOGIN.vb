' Declares the designer-created fields of a Windows Forms form (a background worker, group boxes,
' a web browser, a text box, check boxes, an error provider, a tooltip, a label and buttons), and
' Dispose releases the designer's component container before the base form's cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is skipped when Dispose runs from a finalizer (disposing is False) or when
        ' no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own resources are released even when the
        ' container is skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, any handler bound with Handles follows it when a new
    ''' instance is assigned.
    ''' </summary>
    Friend WithEvents BackgroundWorkerTestServer As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupControlIletisimBilgileri As System.Windows.Forms.GroupBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupControlBaglantiTest As System.Windows.Forms.GroupBox
    Friend WithEvents MemoEditTest As System.Windows.Forms.TextBox
    Friend WithEvents chkSistemTanimDosyalariniSil As System.Windows.Forms.CheckBox
    Friend WithEvents DxErrorProvider1 As ErrorProvider
    Friend WithEvents ToolTipController1 As ToolTip
    Friend WithEvents lblGorunum As System.Windows.Forms.Label
    Friend WithEvents ButtonBilgi As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnSunucu1Ekle As System.Windows.Forms.Button
    Friend WithEvents btnSunucu2Ekle As System.Windows.Forms.Button
    Friend WithEvents chkTestEnvironment As CheckBox

    ''' <summary>
    ''' The POS box that last had focus: 1 for MyTextBox1 (user), 2 for MyTextBox2 (password).
    ''' </summary>
    Dim hangiTextBoxdayim As Byte

End Class
