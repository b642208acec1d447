''' <summary>
''' Checks the main window against the machine's real disks: set.ini names six slots, where folders
''' such as "/" and "/tmp" are readable and letters such as C are not. Expected figures come from
''' DriveInfo through Usage and Gigabytes, so they follow what the disks hold at test time. The
''' tests cover the overview bars, the letter images on the slot buttons, the details panel, the
''' ten-entry usage history that each start shifts, and the settings panel that saves slots.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Used share of a drive in whole percent, truncated by Int: 62.5 % used gives 62.
    ''' </summary>
    Private Shared Function Usage(ByVal slot As String) As Integer
        Dim drive As New DriveInfo(slot)
        Return Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
    End Function

    ''' <summary>
    ''' Binary gigabytes cut down to two decimals: 1,610,612,736 bytes is 150 hundredths, so 1.5 GB.
    ''' </summary>
    Private Shared Function Gigabytes(ByVal bytes As Long) As String
        Return Math.Floor(100 * bytes / 1024 / 1024 / 1024) / 100 & " GB"
    End Function

    <Fact>
    Sub QuickOverviewShowsUsageOfReadableSlotsAndQueryOfOthers()
        RunProgram("/,C,/tmp,D,/,E",
                   Sub(session)
                       Dim main = session.Start()
                       Dim labels = {main.rp01lbl, main.rp02lbl, main.rp03lbl, main.rp04lbl, main.rp05lbl, main.rp06lbl}
                       Dim bars = {main.RP01, main.RP02, main.RP03, main.RP04, main.RP05, main.RP06}
                       ' Indices 0, 2 and 4 hold "/", "/tmp" and "/", and each bar is as many
                       ' pixels wide as its percent.
                       For Each i In {0, 2, 4}
                           Dim percent = Usage(If(i = 2, "/tmp", "/"))
                           Assert.Equal(percent & "%", labels(i).Text)
                           Assert.Equal(percent, bars(i).Width)
                           Assert.Equal(Color.FromArgb(192, 255, 191).ToArgb(), bars(i).BackColor.ToArgb())
                       Next
                       ' C, D and E are not drives here, so their slots show "?", a full 100-pixel
                       ' bar and grey.
                       For Each i In {1, 3, 5}
                           Assert.Equal("?", labels(i).Text)
                           Assert.Equal(100, bars(i).Width)
                           Assert.Equal(Color.FromArgb(240, 240, 240).ToArgb(), bars(i).BackColor.ToArgb())
                       Next
                   End Sub)
    End Sub

    ''' <summary>Hands out a new image for each resource, tagged with the resource's name.</summary>
    Private Class NamedImages
        Inherits Resources.ResourceManager

        ''' <summary>
        ''' A new bitmap on every call lets a test tell one lookup from two by reference, and the
        ''' tag keeps the requested name.
        ''' </summary>
        Public Overrides Function GetObject(ByVal name As String, ByVal culture As Globalization.CultureInfo) As Object
            Return New Bitmap(1, 1) With {.Tag = name}
        End Function
    End Class

    <Fact>
    Sub EachSlotGetsTheImageOfItsLetter()
        ' Setting the private cached resourceMan field routes the program's image lookups through
        ' NamedImages.
        Dim images = GetType(Gold__DriveSpace_3.My.Resources.Resources).GetField("resourceMan", BindingFlags.NonPublic Or BindingFlags.Static)
        images.SetValue(Nothing, New NamedImages)
        Try
            RunProgram("A,/,Z,CD,M,c",
                       Sub(session)
                           Dim main = session.Start()
                           Dim buttons = {main.btnDr1, main.btnDr2, main.btnDr3, main.btnDr4, main.btnDr5, main.btnDr6}
                           Dim pictures = {main.rp01img, main.rp02img, main.rp03img, main.rp04img, main.rp05img, main.rp06img}
                           ' Only a single capital letter gets its own image, named by that letter
                           ' in lower case, while "/", "CD" and lower-case "c" all get "_7".
                           Dim expected = {"a", "_7", "z", "_7", "m", "_7"}
                           For i = 0 To 5
                               Assert.Equal(expected(i), buttons(i).Values.Image.Tag)
                               ' The same object on button and picture shows that the overview
                               ' reuses the button's image rather than looking it up again.
                               Assert.Same(buttons(i).Values.Image, pictures(i).Image)
                           Next
                       End Sub)
        Finally
            ' Clearing the field lets the generated Resources class build its usual manager on
            ' next use, so later tests see real images.
            images.SetValue(Nothing, Nothing)
        End Try
    End Sub

    <Fact>
    Sub DriveButtonsShowDetailsOfReadableSlots()
        RunProgram("/,C,/tmp,D,/usr,E",
                   Sub(session)
                       Dim main = session.Start()
                       Dim drive As New DriveInfo("/")
                       Assert.Equal("Detailní informace o jednotce /", main.KryptonHeaderGroup2.ValuesPrimary.Heading)
                       Assert.Equal(Gigabytes(drive.TotalSize), main.diCelkováVelikost.Text)
                       Assert.Equal(Gigabytes(drive.TotalFreeSpace), main.diVolnéMísto.Text)
                       Assert.Equal(Gigabytes(drive.TotalSize - drive.TotalFreeSpace), main.diVyužitéMísto.Text)
                       Assert.Equal(drive.DriveFormat, main.diTyp.Text)
                       Assert.Equal(drive.VolumeLabel, main.diPopisJednotky.Text)
                       Assert.Equal(Usage("/") & "%", main.KryptonLabel13.Text)
                       ' The panel is four pixels per percent, so 62 % gives 248 pixels.
                       Assert.Equal(Usage("/") * 4, main.Panel7.Width)

                       ' shown(0) is on display before any click and shown(i + 1) after clicking
                       ' buttons(i). An unreadable slot keeps the previous details, so btnDr4 (D)
                       ' leaves /tmp shown.
                       Dim shown = {"/", "/", "/tmp", "/tmp", "/usr", "/usr", "/"}
                       Dim buttons = {main.btnDr2, main.btnDr3, main.btnDr4, main.btnDr5, main.btnDr6, main.btnDr1}
                       For i = 0 To 5
                           buttons(i).PerformClick()
                           Assert.Equal("Detailní informace o jednotce " & shown(i + 1), main.KryptonHeaderGroup2.ValuesPrimary.Heading)
                           Assert.Equal(Usage(shown(i + 1)) & "%", main.KryptonLabel13.Text)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Sub EachStartShiftsEverySlotsHistoryAndAddsToday()
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       ' These writes give slot C ten entries beside RunProgram's [Drive] section,
                       ' with dates under 0/i and percents under 1/i.
                       Dim history As New IniReader(SetIni)
                       For i = 0 To 9
                           history.Write("C", "0/" & i, i + 1 & ".1.")
                           history.Write("C", "1/" & i, 10 + i)
                       Next
                       session.Start()
                       Dim today = Date.Now.Day & "." & Date.Now.Month & "."
                       For Each slot In {"/", "C", "D", "E", "F", "G"}
                           Assert.Equal(today, history.ReadString(slot, "0/0", ""))
                           ' Entry 0 becomes today with the current usage, or 0 for a slot that
                           ' can't be read.
                           Assert.Equal(If(slot = "/", Usage("/"), 0).ToString(), history.ReadString(slot, "1/0", ""))
                       Next
                       For i = 1 To 9
                           Assert.Equal(i & ".1.", history.ReadString("C", "0/" & i, ""))
                           ' Each entry moved one place later, so 1/3 now holds 12, formerly at
                           ' 1/2, and the old tenth entry is gone.
                           Assert.Equal((9 + i).ToString(), history.ReadString("C", "1/" & i, ""))
                           ' "/" had no history, so its shifted entries read "0".
                           Assert.Equal("0", history.ReadString("/", "1/" & i, ""))
                       Next
                   End Sub)
    End Sub

    <Fact>
    Sub HistoryShowsTheChosenSlot()
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       Dim history As New IniReader(SetIni)
                       For i = 0 To 9
                           history.Write("C", "0/" & i, i + 1 & ".2.")
                           history.Write("C", "1/" & i, 10 * i)
                       Next
                       Dim main = session.Start()
                       Dim dates = {main.hisD0, main.hisD1, main.hisD2, main.hisD3, main.hisD4, main.hisD5, main.hisD6, main.hisD7, main.hisD8, main.hisD9}
                       Dim percents = {main.hisP0, main.hisP1, main.hisP2, main.hisP3, main.hisP4, main.hisP5, main.hisP6, main.hisP7, main.hisP8, main.hisP9}
                       Dim bars = {main.hisG0, main.hisG1, main.hisG2, main.hisG3, main.hisG4, main.hisG5, main.hisG6, main.hisG7, main.hisG8, main.hisG9}
                       Assert.Equal("Historie využití jednotky /", main.KryptonHeaderGroup3.ValuesPrimary.Heading)
                       Assert.Equal(Usage("/") & "%", main.hisP0.Text)
                       Assert.Equal(Usage("/"), main.hisG0.Height)

                       main.btnDr2.PerformClick()
                       Assert.Equal("Historie využití jednotky C", main.KryptonHeaderGroup3.ValuesPrimary.Heading)
                       Assert.Equal(Date.Now.Day & "." & Date.Now.Month & ".", main.hisD0.Text)
                       For i = 0 To 9
                           ' Index i > 0 holds C's old entry i - 1, so index 9 shows 9.2. and 80
                           ' %, and index 0 is today at 0 %.
                           Dim percent = If(i = 0, 0, 10 * (i - 1))
                           If i > 0 Then Assert.Equal(i & ".2.", dates(i).Text)
                           Assert.Equal(percent & "%", percents(i).Text)
                           Assert.Equal(percent, bars(i).Height)
                           ' All bars stand on one baseline at 131 and grow upward, so the
                           ' 80-pixel bar tops out at 51.
                           Assert.Equal(131, bars(i).Bottom)
                       Next
                       main.btnDr2.PerformClick()
                       ' Clicking the checked button again keeps it the only one checked.
                       Assert.Equal({False, True, False, False, False, False}, {main.btnDr1, main.btnDr2, main.btnDr3, main.btnDr4, main.btnDr5, main.btnDr6}.Select(Function(button) button.Checked))
                   End Sub)
    End Sub

    <Fact>
    Sub SettingsPanelShowsAndSavesTheSlots()
        RunProgram("/,C,D,E,F,G",
                   Sub(session)
                       Dim main = session.Start()
                       main.KryptonCheckButton1.PerformClick()
                       Assert.True(main.KryptonHeaderGroup4.Visible)
                       Dim boxes = {main.KryptonTextBox1, main.KryptonTextBox2, main.KryptonTextBox3, main.KryptonTextBox4, main.KryptonTextBox5, main.KryptonTextBox6}
                       Assert.Equal({"/", "C", "D", "E", "F", "G"}, boxes.Select(Function(box) box.Text))
                       main.KryptonTextBox2.Text = "H"
                       ' The modal message box makes the click return only after the ticker has
                       ' answered it.
                       main.KryptonButton5.PerformClick()
                       Assert.Equal("Pro provedení změn je nutné restartovat program", session.Messages.Last())
                       Dim settings As New IniReader(SetIni)
                       ' Saving writes all six boxes to drv1 to drv6 under [Drive].
                       Assert.Equal({"/", "H", "D", "E", "F", "G"}, Enumerable.Range(1, 6).Select(Function(i) settings.ReadString("Drive", "drv" & i, "")))
                       main.KryptonCheckButton1.PerformClick()
                       Assert.False(main.KryptonHeaderGroup4.Visible)
                   End Sub)
    End Sub

End Class
