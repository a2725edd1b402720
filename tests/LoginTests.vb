<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks that a new login window loads every saved setting into its controls with no user action
''' and no message.
''' </summary>
Public Class LoginTests

    <Fact>
    Public Sub Job01_LoginWindowOpensWithSavedSettings()
        FormIsParcaciginda(
            Sub()
                ' The settings are written before the form is created, so they are read while it
                ' loads. The credentials are stored encrypted as user and password joined by a
                ' tilde.
                AyarYaz("<VelvoroAyarlar><Dil>English</Dil><Gorunum>Kahve</Gorunum>" &
                        "<Sunucular><string>http://127.0.0.1:9</string><string>http://127.0.0.1:10</string></Sunucular>" &
                        "<MerkezSunucu>http://127.0.0.1:9</MerkezSunucu><YerelSunucu>http://127.0.0.1:10</YerelSunucu>" &
                        "<LocalSql><Adres>127.0.0.1,1433</Adres><Credentials>" & sifreleme3DES.Sifrele("sa~gizli", "Şifre") & "</Credentials></LocalSql></VelvoroAyarlar>")
                Using mesajlar As New MesajKutusu, frm As New LOGIN
                    frm.Show()
                    Bekle(Function() False, 1)
                    Assert.Equal("", mesajlar.Tumu)
                    Assert.Equal("User", frm.lblKullanici.Text)
                    Assert.Equal("Main Web Server", frm.lblMerkezWebSunucusu.Text)
                    ' The look saved as Kahve shows as Coffee because the saved language is
                    ' English.
                    Assert.Equal("Coffee", frm.ComboBoxEditGorunum.SelectedItem)
                    Assert.Equal("http://127.0.0.1:9", frm.ComboBoxEditServer1.SelectedItem)
                    Assert.Equal("http://127.0.0.1:10", frm.ComboBoxEditServer2.SelectedItem)
                    Assert.Equal("127.0.0.1,1433", frm.TextEditSqlServer.Text)
                    ' The decrypted credentials are split at the tilde into user and password.
                    Assert.Equal("sa", frm.TextEditSqlUser.Text)
                    Assert.Equal("gizli", frm.TextEditSqlPassword.Text)
                End Using
            End Sub)
    End Sub

End Class
