''' <summary>
''' Runs the program against the update server from Serving, reached through Ui's http_proxy, with a
''' Site folder as content. The server reads files at each request, so a test can change or delete
''' aktual/vergds.txt between checks. The start-up check is silent unless the served version is
''' newer, while a manual check through KryptonButton1 reports every outcome. The news window shows
''' once for a newer aktual/vernew.txt stamp.
''' </summary>
Public Class UpdateTests

    ''' <summary>
    ''' 3.1 is the version the tests serve, newer than the 3.0 the program records.
    ''' </summary>
    Private Const NewerVersionFound As String = "Byla nalezena novější verze 3.1" & vbCrLf & "Chcete jí stáhnout a nainstalovat?"

    <Fact>
    Sub ManualCheckTellsWhetherANewerVersionIsServed()
        Dim folder = Site("aktual/vergds.txt", "3.1")
        Serving(folder,
                Sub() RunProgram("/,C,D,E,F,G",
                                 Sub(session)
                                     session.Answer = Function(text) DialogResult.No
                                     Dim main = session.Start()
                                     main.KryptonButton1.PerformClick()
                                     ' One offer comes from the check at start and one from the
                                     ' click.
                                     Assert.Equal({NewerVersionFound, NewerVersionFound}, session.Messages)

                                     ' Serving 3.0 counts as up to date.
                                     File.WriteAllText(Path.Combine(folder, "aktual/vergds.txt"), "3.0")
                                     main.KryptonButton1.PerformClick()
                                     Assert.Equal("Používáte nejnovější verzi programu", session.Messages.Last())

                                     ' The server answers the missing file with 404.
                                     File.Delete(Path.Combine(folder, "aktual/vergds.txt"))
                                     main.KryptonButton1.PerformClick()
                                     Assert.Equal("Kontrolu aktualizací nelze dokončit", session.Messages.Last())
                                 End Sub))
    End Sub

    <Fact>
    Sub YesDownloadsTheInstallerBesideTheProgramAndStartsIt()
        Dim folder = Site("aktual/vergds.txt", "3.1")
        ' The program folder's own gds.exe is served, so the bytes can be compared after download.
        Dim installer = File.ReadAllBytes(Path.Combine(ProgramFolder, "gds.exe"))
        Directory.CreateDirectory(Path.Combine(folder, "download"))
        File.WriteAllBytes(Path.Combine(folder, "download/gds.exe"), installer)
        Serving(folder,
                Sub() RunProgram("/,C,D,E,F,G",
                                 Sub(session)
                                     session.Answer = Function(text) DialogResult.Yes
                                     Dim main = session.Start()
                                     ' Deleting any copy left by the start's download makes the
                                     ' file read below come from the click.
                                     File.Delete(Path.Combine(ProgramFolder, "gds.exe"))
                                     main.KryptonButton1.PerformClick()
                                     Assert.Equal({NewerVersionFound, NewerVersionFound}, session.Messages)
                                     Assert.Equal(installer, File.ReadAllBytes(Path.Combine(ProgramFolder, "gds.exe")))
                                     Dim installerRequests = Function() Requests.Where(Function(request) request.EndsWith("/gds.exe")).ToArray()
                                     ' Requests fills from the server's output on another thread,
                                     ' so lines may lag the click.
                                     session.WaitFor(Function() installerRequests().Length = 2, 5)
                                     ' Both downloads came through CONNECT, so the server prints
                                     ' them with https and the host.
                                     Assert.Equal({"GET https://www.drivetool.example/download/gds.exe", "GET https://www.drivetool.example/download/gds.exe"}, installerRequests())
                                 End Sub))
    End Sub

    <Fact>
    Sub StartCheckIsSilentUnlessANewerVersionIsServed()
        Dim folder = Site("aktual/vergds.txt", "3.0")
        Serving(folder,
                Sub()
                    RunProgram("/,C,D,E,F,G",
                               Sub(session)
                                   session.Start()
                                   ' Both runs share one server, and serving 3.0 must give no
                                   ' message at all.
                                   Assert.Empty(session.Messages)
                               End Sub)
                    File.WriteAllText(Path.Combine(folder, "aktual/vergds.txt"), "3.1")
                    RunProgram("/,C,D,E,F,G",
                               Sub(session)
                                   session.Answer = Function(text) DialogResult.No
                                   session.Start()
                                   Assert.Equal({NewerVersionFound}, session.Messages)
                               End Sub)
                End Sub)
    End Sub

    <Fact>
    Sub WhatsNewShowsOnceForANewerStamp()
        ' A 3 by 2 new.png lets the test know that the shown picture came from the server.
        Dim folder = Site("aktual/vernew.txt", "20261215")
        Using picture As New Bitmap(3, 2)
            picture.Save(Path.Combine(folder, "aktual/new.png"), ImageFormat.Png)
        End Using
        Serving(folder,
                Sub()
                    RunProgram("/,C,D,E,F,G",
                               Sub(session)
                                   session.WhileActivating =
                                       Sub(dialog)
                                           ' The news window is modal, so a timer looks at it and closes it.
                                           Dim shown As Size? = Nothing
                                           Using watch As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}
                                               AddHandler watch.Tick, Sub()
                                                                          Dim news = Application.OpenForms.OfType(Of Form2).FirstOrDefault(Function(form) form.Visible)
                                                                          If news Is Nothing Then Return
                                                                          ' Stopping the timer first keeps later ticks from
                                                                          ' recording or closing again.
                                                                          watch.Enabled = False
                                                                          shown = news.PictureBox1.Image.Size
                                                                          news.BeginInvoke(New Action(AddressOf news.Close))
                                                                      End Sub
                                               session.WaitFor(Function() shown.HasValue)
                                           End Using
                                           Assert.Equal(New Size(3, 2), shown)
                                           ' By then the served stamp is stored under [New] in
                                           ' set.ini.
                                           Assert.Equal("20261215", New IniReader(SetIni).ReadString("New", "last", ""))
                                       End Sub
                                   session.Start()
                               End Sub)
                    ' Nothing keeps the first run's set.ini with its stored stamp, so the same
                    ' stamp is served to a program that has seen it.
                    RunProgram(Nothing,
                               Sub(session)
                                   session.Start()
                                   Dim settled = DateTime.Now.AddSeconds(3)
                                   session.WaitFor(Function() DateTime.Now > settled)
                                   ' Three seconds of pumped messages give the news window time to
                                   ' appear.
                                   Assert.DoesNotContain(Application.OpenForms.OfType(Of Form2), Function(form) form.Visible)
                               End Sub)
                End Sub)
    End Sub

    <Fact>
    Sub NewsWindowShowsThePictureBesideTheProgram()
        Using picture As New Bitmap(3, 2)
            picture.Save(Path.Combine(ProgramFolder, "new.png"), ImageFormat.Png)
        End Using
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       ' Start is never called, so only Form2 is shown, loading new.png from
                       ' beside the program.
                       Dim news = Gold__DriveSpace_3.My.MyProject.Forms.Form2
                       news.Show()
                       Assert.Empty(session.Messages)
                       Assert.Equal(New Size(3, 2), news.PictureBox1.Image.Size)
                   End Sub)
    End Sub

End Class
