''' <summary>
''' Each test gets its own random temporary path. Reads fall back to the default for a missing file,
''' section or key, and they match names regardless of case. Writes replace a key in place, add a
''' new key at the end of its section and append a new section.
''' </summary>
Public Class IniReaderTests

    Private ReadOnly file As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    <Fact>
    Sub ReadGivesTheDefaultForAMissingFileSectionOrKey()
        Assert.Equal("C", New IniReader(file).ReadString("Drive", "drv1", "C"))
        IO.File.WriteAllText(file, "[Drive]" & vbLf & "drv1=/" & vbLf)
        Dim settings As New IniReader(file)
        Assert.Equal("0", settings.ReadString("/", "0/0", "0"))
        Assert.Equal("D", settings.ReadString("Drive", "drv2", "D"))
        Assert.Equal("/", settings.ReadString("drive", "DRV1", "C"))
    End Sub

    <Fact>
    Sub WriteReplacesTheKeyAddsToItsSectionOrAppendsTheSection()
        IO.File.WriteAllText(file, "[/]" & vbLf & "0/0=1.1." & vbLf & "[Drive]" & vbLf & "drv1=/" & vbLf)
        Dim settings As New IniReader(file)
        settings.Write("/", "0/0", "2.1.")
        ' The integer lands as "75" right after 0/0, ahead of the [Drive] section.
        settings.Write("/", "1/0", 75)
        settings.Write("Gold! DriveSpace", "verze", "3.0")
        Assert.Equal({"[/]", "0/0=2.1.", "1/0=75", "[Drive]", "drv1=/", "[Gold! DriveSpace]", "verze=3.0"}, IO.File.ReadAllLines(file))
        Dim reopened As New IniReader(file)
        Assert.Equal("75", reopened.ReadString("/", "1/0", "0"))
        Assert.Equal("3.0", reopened.ReadString("Gold! DriveSpace", "verze", ""))
    End Sub

End Class
