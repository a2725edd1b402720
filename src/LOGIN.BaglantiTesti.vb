Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports System.Security.Cryptography
Imports System.Text


Partial Public Class LOGIN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the worker thread and reports each line of the log through ReportProgress, so the
    ''' ProgressChanged handler receives the text as UserState. The percentage is always 1 and
    ''' carries no progress meaning. Steps run in a fixed order: DNS, internet, each web server,
    ''' then the local SQL server.
    ''' </summary>
    Private Sub BackgroundWorkerTestServer_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerTestServer.DoWork
        ' Holds the overall result shown on the last line. It starts as the success text and any
        ' failing step overwrites it with the failure text. Nothing sets it back to success, so
        ' one failure anywhere makes the whole run fail. If Ayarlar.Dil matches none of the four
        ' cases, it stays empty and no step messages are reported.
        Dim BasariliMesaji As String = ""
        ' The same four language names are tested in every Select Case of this method, so
        ' supporting another language means adding a matching Case to each one, failure branches
        ' included. Otherwise that language's lines are never reported.
        Select Case Ayarlar.Dil
            Case "Türkçe"
                BasariliMesaji = "TESTLER BAŞARILI"
            Case "English"
                BasariliMesaji = "TESTS ARE SUCCESSFUL"
            Case "Français"
                BasariliMesaji = "LES TESTS SONT RÉUSSİS"
            ' The Arabic branch reuses the English text here and in every message below.
            Case "Arabic"
                BasariliMesaji = "TESTS ARE SUCCESSFUL"
        End Select

        ' Each ReportProgress call hands one finished log line to the ProgressChanged handler.
        ' BackgroundWorker raises that handler on the thread that started the worker when that
        ' thread is the UI thread, so the log control is only updated there.
        Select Case Ayarlar.Dil
            Case "Türkçe"
                BackgroundWorkerTestServer.ReportProgress(1, "DNS Test Ediliyor.")
            Case "English"
                BackgroundWorkerTestServer.ReportProgress(1, "DNS Is Being Tested.")
            Case "Français"
                BackgroundWorkerTestServer.ReportProgress(1, "DNS est Testée.")
            Case "Arabic"
                BackgroundWorkerTestServer.ReportProgress(1, "DNS Is Being Tested.")
        End Select
        ' The DNS check resolves a fixed public host name, so it exercises the machine's resolver
        ' and outside name service rather than the configured servers, which are resolved one by
        ' one inside the loop further down.
        Try
            ' Only resolution matters; the result is discarded. A name that cannot be resolved
            ' throws, and the catch marks the run as failed.
            System.Net.Dns.GetHostEntry("www.google.com")
            ' This line is reached only when GetHostEntry returned without throwing.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS Çalışıyor.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS Is Working.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS Fonctionne.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS Is Working.")
            End Select
        Catch ex As Exception
            ' Here the failure line is reported in one Select Case and the verdict is changed in a
            ' second one right after. The later steps do both inside the same Case.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS ÇALIŞMIYOR.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS Is NOT Working.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS n'est pas de travail.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "DNS Is NOT Working.")
            End Select
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BasariliMesaji = "TESTLER HATALI"
                Case "English"
                    BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                Case "Français"
                    BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                Case "Arabic"
                    BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
            End Select
        End Try
        System.Windows.Forms.Application.DoEvents()

        ' The internet check runs even when DNS failed. No step stops the run early; each one only
        ' adds log lines and may switch the verdict to failure.
        Select Case Ayarlar.Dil
            Case "Türkçe"
                BackgroundWorkerTestServer.ReportProgress(1, "İnternet Çıkışı Test Ediliyor.")
            Case "English"
                BackgroundWorkerTestServer.ReportProgress(1, "Internet Connection Is Being Tested.")
            Case "Français"
                BackgroundWorkerTestServer.ReportProgress(1, "Connexion Internet est testée.")
            Case "Arabic"
                BackgroundWorkerTestServer.ReportProgress(1, "Internet Connection Is Being Tested.")
        End Select
        Try
            ' Success means GetResponse returned within the 10000 ms (10 second) timeout. An HTTP
            ' error status makes GetResponse throw, so it counts as a failure here too.
            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create("http://www.google.com")
            request.Timeout = 10000
            ' GetResponse blocks this worker thread for up to the timeout. HttpWebRequest follows
            ' redirects by default, so what is judged is the final response after any redirect.
            Dim response As System.Net.HttpWebResponse = request.GetResponse
            Dim responseStream As System.IO.Stream = response.GetResponseStream

            Dim reader As New System.IO.StreamReader(responseStream, System.Text.Encoding.UTF8)
            ' The page body is read in full but not inspected.
            Dim source As String = reader.ReadToEnd()
            ' Closing the response frees its connection and also closes the response stream the
            ' reader was reading from. The reader itself is not closed separately.
            response.Close()
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "İnternet Çıkışı Çalışıyor.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "Internet Connection Is Working.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "Connexion Internet fonctionne.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "Internet Connection Is Working.")
            End Select
        Catch ex As Exception
            ' In this catch the failure line and the verdict change share each Case, so a language
            ' without a Case leaves both the log and the verdict untouched.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "İnternet Çıkışı ÇALIŞMIYOR.")
                    BasariliMesaji = "TESTLER HATALI"
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "Internet Connection Is NOT Working.")
                    BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "Connexion Internet n'est pas de travail.")
                    BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "Internet Connection Is NOT Working.")
                    BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
            End Select
        End Try
        System.Windows.Forms.Application.DoEvents()
        '---------------------------------WEB SERVER TEST
        Dim WebServers = {Ayarlar.MerkezSunucu, Ayarlar.YerelSunucu}
        ' Index 0 is always the main server and index 1 the local one. The IIf labels below depend
        ' on this order in the WebServers array.
        For I = 0 To WebServers.GetUpperBound(0)
            ' An empty message acts as a blank separator line in the log.
            BackgroundWorkerTestServer.ReportProgress(1, "")
            ' Each server gets a blank line, a heading naming it as main or local, and a dashed
            ' rule. All three are printed before the address is checked, so they appear even for
            ' an empty address.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, IIf(I = 0, "Merkez Web Sunucusu", "Yerel Web Sunucusu") & " Test Ediliyor:")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, IIf(I = 0, "Main Web Server", "Local Web Server") & " Is Being Tested:")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, IIf(I = 0, "Serveur Web Principal", "Serveur Web Local") & " Est Testée:")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, IIf(I = 0, "Main Web Server", "Local Web Server") & " Is Being Tested:")
            End Select
            BackgroundWorkerTestServer.ReportProgress(1, "----------------------------------------------------")
            ' An undefined server is skipped without changing BasariliMesaji, so a missing address
            ' does not fail the run.
            If WebServers(I) = "" Then
                ' With no address, the DNS, IIS, XML service and SQL checks for this server are
                ' all skipped by the Continue For below.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Sunucu Tanımlı Değil.")
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "Server Is Not Defined.")
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Serveur n'est pas défini.")
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "Server Is Not Defined.")
                End Select
                Continue For
            End If
            Dim servername As String = WebServers(I).Replace("http://", "").Replace("https://", "").Split(":")(0)
            ' This second split covers addresses that have a path but no port. For example,
            ' host.example/velvoro becomes host.example. With a port, the first split has already
            ' removed the path.
            servername = servername.Split("/")(0)
            ' A failed IP lookup marks the run as failed, but the IIS, XML service and SQL checks
            ' for the same server still run after it.
            Try
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, servername & " IP Adresi:")
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, servername & " IP Address:")
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, servername & " IP Adresse:")
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, servername & " IP Address:")
                End Select
                ' Only the bare host name derived above is resolved, so the port and path of the
                ' stored address play no part in this step.
                Dim ipadress = System.Net.Dns.GetHostEntry(servername)
                ' Only the first resolved address is shown. An empty address list throws here and
                ' is reported as a failed IP lookup.
                BackgroundWorkerTestServer.ReportProgress(1, ipadress.AddressList(0).ToString())
            Catch ex As Exception
                ' The host name line was printed before the lookup, so on failure this message
                ' directly follows it in the log.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "IP numarası ÖĞRENİLEMEDİ")
                        BasariliMesaji = "TESTLER HATALI"
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "IP address cannot be found.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Impossible de trouver l'adresse IP.")
                        BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "IP address cannot be found.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                End Select
            End Try
            System.Windows.Forms.Application.DoEvents()
            ' The IIS check requests the full stored address, not the bare host name resolved
            ' above, so its scheme and port matter here as well.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "Sunucu IIS Test Ediliyor.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "IIS Server Is Being Tested.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "Serveur IIS est testée.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "IIS Server Is Being Tested.")
            End Select
            ' This Try is separate from the IP lookup's, so the web request is still attempted
            ' when the name did not resolve above.
            Try
                ' Requests the configured base address exactly as stored, including any scheme,
                ' port and path, with the same 10 second limit as the internet check.
                Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create(WebServers(I))
                request.Timeout = 10000

                ' As in the internet check, an HTTP error status throws here. Only a successful
                ' answer to the base address, after any redirects, passes.
                Dim response As System.Net.HttpWebResponse = request.GetResponse
                Dim responseStream As System.IO.Stream = response.GetResponseStream

                Dim reader As New System.IO.StreamReader(responseStream, System.Text.Encoding.UTF8)
                ' The body is read to the end and then ignored. Only getting a response decides
                ' the result.
                Dim source As String = reader.ReadToEnd()
                response.Close()
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Sunucu IIS Test Sonucu Başarılı.")
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "IIS Server Tests Are Successful.")
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur IIS sont réussies.")
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "IIS Server Tests Are Successful.")
                End Select

            Catch ex As Exception
                ' Timeouts, refused connections, HTTP error statuses and TLS failures all land in
                ' this one catch and give the same message. Because the constructor set TLS 1.2
                ' for the whole process, an https server that cannot speak TLS 1.2 also fails
                ' here.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Sunucu IIS Test Sonucu BAŞARISIZ.")
                        BasariliMesaji = "TESTLER HATALI"
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "IIS Server Tests Are NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur IIS ne réussissent pas.")
                        BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "IIS Server Tests Are NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                End Select
            End Try
            System.Windows.Forms.Application.DoEvents()

            ' The next two checks call methods on the web service client rather than connecting
            ' directly, so both depend on the Url and credentials set below being valid for this
            ' server.
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "Sunucu XML Servisi Test Ediliyor.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Is Being Tested.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "Serveur Web XML est testée.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Is Being Tested.")
            End Select
            ' A fresh web service client is built for each server, so credentials and URL never
            ' carry over between the main and local servers.
            Dim tmpServ As New xmlServisYonetim.Velvoro
            ' Credentials come from the shared LogonCredentials value, so this check uses whatever
            ' that value holds at the moment the test runs.
            With tmpServ
                .Credentials = LogonCredentials
                ' The service URL is a plain concatenation of the server address and
                ' merkezServisUrl, with no separator added.
                .Url = WebServers(I) & merkezServisUrl
                ' PreAuthenticate sends the credentials with the first request instead of waiting
                ' for an authentication challenge.
                .PreAuthenticate = True
            End With
            Try
                ' A False result and a thrown exception both count as failure. Only the exception
                ' path calls Abort.
                If tmpServ.ff_baglantiServisKontrol() = True Then
                    ' A True result is the only outcome of this check that leaves the verdict
                    ' unchanged.
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            BackgroundWorkerTestServer.ReportProgress(1, "Sunucu XML Servisi Test Sonucu Başarılı.")
                        Case "English"
                            BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Tests Are Successful.")
                        Case "Français"
                            BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur Web XML sont réussies.")
                        Case "Arabic"
                            BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Tests Are Successful.")
                    End Select
                Else
                    ' A False answer means the call itself completed, so no Abort is made before
                    ' the client is disposed.
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            BackgroundWorkerTestServer.ReportProgress(1, "Sunucu XML Servisi Test Sonucu BAŞARISIZ.")
                            BasariliMesaji = "TESTLER HATALI"
                        Case "English"
                            BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Tests Are NOT Successful.")
                            BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                        Case "Français"
                            BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur Web XML ne réussissent pas.")
                            BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                        Case "Arabic"
                            BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Tests Are NOT Successful.")
                            BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    End Select
                End If
            Catch ex As Exception
                ' Abort cancels any request still pending on the client before Finally disposes
                ' it.
                tmpServ.Abort()
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Sunucu XML Servisi Test Sonucu BAŞARISIZ.")
                        BasariliMesaji = "TESTLER HATALI"
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Tests Are NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur Web XML ne réussissent pas.")
                        BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "XML Web Server Tests Are NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                End Select
            Finally
                ' Dispose runs after the True, False and exception paths alike, so this client is
                ' released before the next one is created.
                tmpServ.Dispose()
            End Try
            System.Windows.Forms.Application.DoEvents()
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "Sunucu SQL Test Ediliyor.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Is Being Tested.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "SQL Server est à l'essai.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Is Being Tested.")
            End Select
            ' A new client is needed because the previous one was disposed in the Finally above.
            ' It gets the same credentials, URL and pre-authentication settings.
            tmpServ = New xmlServisYonetim.Velvoro
            With tmpServ
                .Credentials = LogonCredentials
                .Url = WebServers(I) & merkezServisUrl
                .PreAuthenticate = True
            End With
            Try
                ' AktifYil is passed to the server-side SQL check. The result is judged the same
                ' way as the XML service check above.
                If tmpServ.ff_baglantiSqlKontrol(AktifYil) = True Then
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            BackgroundWorkerTestServer.ReportProgress(1, "Sunucu SQL Test Sonucu Başarılı.")
                        Case "English"
                            BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Tests Are Successful.")
                        Case "Français"
                            BackgroundWorkerTestServer.ReportProgress(1, "Tests SQL Server sont réussies.")
                        Case "Arabic"
                            BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Tests Are Successful.")
                    End Select
                Else
                    ' A False result is reported and switches the verdict without aborting the
                    ' client, just as in the XML service check.
                    Select Case Ayarlar.Dil
                        Case "Türkçe"
                            BackgroundWorkerTestServer.ReportProgress(1, "Sunucu SQL Test Sonucu BAŞARISIZ.")
                            BasariliMesaji = "TESTLER HATALI"
                        Case "English"
                            BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Tests Are NOT Successful.")
                            BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                        Case "Français"
                            BackgroundWorkerTestServer.ReportProgress(1, "Tests SQL Server ne réussissent pas.")
                            BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                        Case "Arabic"
                            BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Tests Are NOT Successful.")
                            BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    End Select
                End If
            Catch ex As Exception
                ' The exception path aborts the client before the Finally disposes it, the same
                ' order as in the XML service check.
                tmpServ.Abort()
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Sunucu SQL Test Sonucu BAŞARISIZ.")
                        BasariliMesaji = "TESTLER HATALI"
                    Case "English"
                        ' In English, French and Arabic the exception wording differs from the
                        ' False wording above, while the Turkish text is the same on both paths.
                        BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Test is NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Test de SQL Server n'est pas réussie.")
                        BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "SQL Server Test is NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                End Select
            Finally
                ' After this Dispose the loop moves on to the next server, which gets its own pair
                ' of freshly built clients.
                tmpServ.Dispose()
            End Try
        Next
        '-------------------------------WEB SERVER TEST BİTİİYOR

        '------------------------------Local SQL TEST
        BackgroundWorkerTestServer.ReportProgress(1, "")
        ' The local SQL check runs once, after both web servers, whatever their results were.
        Select Case Ayarlar.Dil
            Case "Türkçe"
                BackgroundWorkerTestServer.ReportProgress(1, "Yerel SQL Sunucusu Test Ediliyor:")
            Case "English"
                BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Is Being Tested:")
            Case "Français"
                BackgroundWorkerTestServer.ReportProgress(1, "Locale de SQL Server est à l'essai:")
            Case "Arabic"
                BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Is Being Tested:")
        End Select

        BackgroundWorkerTestServer.ReportProgress(1, "----------------------------------------------------")
        ' An empty address skips the connection attempt and leaves the verdict as it was, the same
        ' rule as for an undefined web server.
        If Ayarlar.LocalSql.Adres = "" Then
            Select Case Ayarlar.Dil
                Case "Türkçe"
                    BackgroundWorkerTestServer.ReportProgress(1, "Yerel SQL Sunucusu Tanımlı Değil.")
                Case "English"
                    BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Is Not Defined.")
                Case "Français"
                    BackgroundWorkerTestServer.ReportProgress(1, "Locale de SQL Server n'est pas défini.")
                Case "Arabic"
                    BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Is Not Defined.")
            End Select
        Else
            ' The connection string names no database, so the session opens on the login's default
            ' database. Each database below is then checked by switching to it.
            Dim sqlcon As New SqlClient.SqlConnection("server=" & Ayarlar.LocalSql.Adres & ";user id=" & Ayarlar.LocalSql.UserName & ";password=" & Ayarlar.LocalSql.Password & ";")
            ' UserName and Password are the values LOGIN_Load stored from the decrypted
            ' credentials. They are placed into the connection string as they are.
            Try
                ' If Open fails, control jumps to the outer catch and none of the per-database
                ' checks run.
                sqlcon.Open()
                ' This success line is reported as soon as Open returns and before any database is
                ' checked, so failed database lines can follow it.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Yerel SQL Bağlantı Test Sonucu Başarılı.")
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Tests Are Successful.")
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur SQL local sont réussies.")
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Tests Are Successful.")
                End Select

                ' Databases to check, separated by ";". To check another database, append its name
                ' here.
                Dim veritabanlari = "pmSISTEM;pmOTEL"
                ' Splitting "pmSISTEM;pmOTEL" on ";" gives two names, checked in that order. A
                ' trailing ";" would add an empty name, whose "use ;" command would fail and mark
                ' the run as failed.
                For Each databasename As String In veritabanlari.Split(";")
                    ' Each database has its own Try, so one failing database is reported and the
                    ' loop goes on to the next.
                    Try
                        ' "use" switches the connection's current database. It throws if the
                        ' database does not exist or the login cannot access it.
                        Dim sqlcom As New SqlClient.SqlCommand("use " & databasename & ";", sqlcon)
                        ' ExecuteNonQuery is used only for the switch itself. After the loop, the
                        ' connection's current database is the last one that switched
                        ' successfully.
                        sqlcom.ExecuteNonQuery()
                        ' The success line names the database, so each listed database produces
                        ' exactly one line, either successful or failed.
                        Select Case Ayarlar.Dil
                            Case "Türkçe"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Veritabanı Bağlantısı Başarılı.")
                            Case "English"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Database Connection Is Successful.")
                            Case "Français"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Connexion de base de données est réussie.")
                            Case "Arabic"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Database Connection Is Successful.")
                        End Select
                    Catch ex As Exception
                        ' A failing database marks the whole run as failed, but the loop goes on,
                        ' so every listed database still gets its own line.
                        Select Case Ayarlar.Dil
                            Case "Türkçe"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Veritabanı Bağlantısı BAŞARISIZ.")
                                BasariliMesaji = "TESTLER HATALI"
                            Case "English"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Database Connection Is NOT Successful.")
                                BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                            Case "Français"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Connexion à la base n'est pas réussie.")
                                BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                            Case "Arabic"
                                BackgroundWorkerTestServer.ReportProgress(1, databasename & " Database Connection Is NOT Successful.")
                                BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                        End Select
                    End Try
                Next
                ' Close is called here on the normal path. The Finally below covers any path where
                ' an exception skipped this line.
                sqlcon.Close()
            Catch ex As Exception
                ' Errors from each database are caught inside the loop, so this catch is reached
                ' mainly when Open fails. The verdict then becomes failure and no database lines
                ' appear.
                Select Case Ayarlar.Dil
                    Case "Türkçe"
                        BackgroundWorkerTestServer.ReportProgress(1, "Yerel SQL Bağlantı Test Sonucu BAŞARISIZ.")
                        BasariliMesaji = "TESTLER HATALI"
                    Case "English"
                        BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Tests Are NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                    Case "Français"
                        BackgroundWorkerTestServer.ReportProgress(1, "Tests de serveur SQL local ne réussissent pas.")
                        BasariliMesaji = "TEST NE RÉUSSISSENT PAS"
                    Case "Arabic"
                        BackgroundWorkerTestServer.ReportProgress(1, "Local SQL Server Tests Are NOT Successful.")
                        BasariliMesaji = "TEST ARE NOT SUCCESSFUL"
                End Select
            Finally
                ' Checking State closes the connection on any path that left it open, for example
                ' an exception thrown after Open succeeded.
                If sqlcon.State <> ConnectionState.Closed Then
                    sqlcon.Close()
                End If
            End Try
        End If
        '------------------------------Local SQL TEST
        BackgroundWorkerTestServer.ReportProgress(1, "")
        ' Final verdict line, for example "<<< TESTLER HATALI>>>". There is a space after "<<<"
        ' but none before ">>>".
        BackgroundWorkerTestServer.ReportProgress(1, "<<< " & BasariliMesaji & ">>>")

    End Sub
End Class
