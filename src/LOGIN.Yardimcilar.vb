Imports System.IO

Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    Private Sub BackgroundWorkerTestServer_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorkerTestServer.ProgressChanged
        ' Reports without a UserState add nothing to the memo.
        If Not e.UserState Is Nothing Then
            MemoEditTest.Text += e.UserState.ToString & vbNewLine
            ' Putting the caret at the end before ScrollToCaret keeps the newest line in view.
            MemoEditTest.SelectionStart = MemoEditTest.Text.Length
            MemoEditTest.SelectionLength = 0
            MemoEditTest.ScrollToCaret()
        End If
    End Sub
    Private Sub WebBrowser1_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        Dim url As String = e.Url.AbsoluteUri
        If url = "http://test/" Then
            ' Cancelling stops the browser from trying to load the pseudo-address.
            e.Cancel = True
            BaglantiTesti()
        End If
    End Sub
    Private Sub SunucuVirtualPathAyarlar()
        ' If MerkezSunucu is Nothing, the null-conditional yields Nothing, which If treats as
        ' False, so the "/Velvoro" path is used.
        If Ayarlar.MerkezSunucu?.Contains("localhost") Then
            merkezServisUrl = "/VelvoroYonetim.asmx"
        Else
            merkezServisUrl = "/Velvoro/VelvoroYonetim.asmx"
        End If
        ' The local server is judged on its own, so the two servers can end up with different
        ' paths.
        If Ayarlar.YerelSunucu?.Contains("localhost") Then
            yerelServisUrl = "/VelvoroYonetim.asmx"
        Else
            yerelServisUrl = "/Velvoro/VelvoroYonetim.asmx"
        End If
    End Sub
    Private Function ProcessCalisiyor(processName As String) As Boolean
        Dim processes As Process() = Process.GetProcesses()
        For Each p As Process In processes
            ' The running process name is the pattern, so this matches when processName starts
            ' with it; "AlriTro.exe" matches a process named "AlriTro".
            ' A process that ends during the scan has no name to read; it is skipped.
            Try
                If processName Like p.ProcessName & "*" Then
                    Return True
                End If
            Catch ex As InvalidOperationException
            End Try
        Next
        Return False
    End Function
    Private Sub btnSunucu1Ekle_Click(sender As Object, e As EventArgs) Handles btnSunucu1Ekle.Click
        AddServer(ComboBoxEditServer1)
    End Sub
    Private Sub btnSunucu2Ekle_Click(sender As Object, e As EventArgs) Handles btnSunucu2Ekle.Click
        AddServer(ComboBoxEditServer2)
    End Sub
    Private Function GetComponentsPath() As String
        ' Any other value, including 0, falls back to ComponentsPath.
        If netVersion = 5 Then
            Return Components5Path
        ElseIf netVersion = 6 Then
            Return Components6Path
        Else
            Return ComponentsPath
        End If
    End Function
    Private Sub chkTestEnvironment_CheckedChanged(sender As Object, e As EventArgs) Handles chkTestEnvironment.CheckedChanged
        If chkTestEnvironment.Checked Then
            Dim dr = MsgBox(testEnvWarning, vbYesNo)
            If dr = vbYes Then
                TestOrtami = True
                ' The check stops a second copy of the test address being added when it is already
                ' listed.
                If Not ComboBoxEditServer1.Items.Contains(testSunucuAdresi) Then
                    ComboBoxEditServer1.Items.Add(testSunucuAdresi)
                End If
                ComboBoxEditServer1.SelectedItem = testSunucuAdresi
                ' Once disabled, the box cannot be unchecked, so test mode stays on for the rest
                ' of this form's use.
                chkTestEnvironment.Enabled = False
                TestOrtamiIslemleri()
            Else
                ' Unchecking here raises CheckedChanged again, but with Checked False the handler
                ' does nothing.
                chkTestEnvironment.Checked = False
            End If
        End If
    End Sub
    Private Sub TestOrtamiIslemleri()
        If chkTestEnvironment.Checked Then
            ' The path changes before Kaydet so the test settings go to the Velvoro_Test folder.
            AppStartUpPath = Path.Combine(Application.StartupPath, "Velvoro_Test")
            If Not IO.Directory.Exists(GeciciPath.TrimEnd("\"c)) Then
                IO.Directory.CreateDirectory(GeciciPath.TrimEnd("\"c))
            End If
            'create settings
            Dim yeniAyarlar = New VelvoroAyarlar(True)
            yeniAyarlar.MerkezSunucu = CType(Me.ComboBoxEditServer1.SelectedItem, String)
            yeniAyarlar.Kaydet(AppStartUpPath)
            ComboBoxEditServer1.Enabled = False
            TextEditUser.ForeColor = Color.Red
            TextEditPassword.ForeColor = Color.Red
        End If
    End Sub
End Class
