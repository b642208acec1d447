''' <summary>
''' Deletes /myGold.ini, then checks that a start skips activation once, writes version 3.0 and the
''' program folder there, and, with no update server behind the proxy, shows only the failed-check
''' message.
''' </summary>
Public Class StartTests

    <Fact>
    Sub StartShowsMainWindowAndRecordsVersionAndPath()
        File.Delete(MyGoldIni)
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       Dim main = session.Start()
                       Assert.True(main.Visible)
                       Assert.Equal(1, session.Skips)
                       Dim settings As New IniReader(MyGoldIni)
                       Assert.Equal("3.0", settings.ReadString("Gold! DriveSpace", "verze", ""))
                       Assert.Equal(ProgramFolder, settings.ReadString("Gold! DriveSpace", "path", ""))
                       Assert.Equal({"Kontrolu aktualizací nelze dokončit"}, session.Messages)
                   End Sub)
    End Sub

End Class
