Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1
    Inherits KryptonForm

    Public Sub detailníInformace()

        Try
            ' Bytes divided by 1024 twice give MiB, and dividing by 10.24 gives hundredths of a
            ' GiB, which Int truncates before the division by 100 restores two decimals. For
            ' example, 1536 MiB gives 150, then "1.5 GB". Used space on the third line is total
            ' minus free, computed the same way.
            diCelkováVelikost.Text = Int((drive.TotalSize / 1024 / 1024) / 10.24) / 100 & " GB"
            diVolnéMísto.Text = Int((drive.TotalFreeSpace / 1024 / 1024) / 10.24) / 100 & " GB"
            diVyužitéMísto.Text = Int(((drive.TotalSize - drive.TotalFreeSpace) / 1024 / 1024) / 10.24) / 100 & " GB"

            diTyp.Text = drive.DriveFormat
            diPopisJednotky.Text = drive.VolumeLabel

            Dim ds As Integer
            ' Percentage used, truncated by Int. For example, 300 GB total with 100 GB free gives
            ' 66.66, shown as 66.
            ds = Int((100 * (drive.TotalSize - drive.TotalFreeSpace)) / drive.TotalSize)
            ' Four pixels per percent, so 66% gives a 264 px bar and a full drive gives 400 px,
            ' the same width the fallback below uses. The height is taken from RP01.
            Panel7.Size = New Size(ds * 4, RP01.Size.Height)
            KryptonLabel13.Text = ds & "%"
            Panel7.BackColor = Drawing.Color.FromArgb(191, 255, 191)

        Catch ex As Exception
            ' Any exception in the block, such as a drive that isn't ready, replaces every field,
            ' including ones already filled above. No mix of old and new values is left on screen.
            diCelkováVelikost.Text = "nezjištěno"
            diVolnéMísto.Text = "nezjištěno"
            diVyužitéMísto.Text = "nezjištěno"
            diTyp.Text = "nezjištěno"
            diPopisJednotky.Text = "nezjištěno"
            Panel7.Size = New Size(400, RP01.Size.Height)
            KryptonLabel13.Text = "?"
            Panel7.BackColor = Drawing.Color.FromArgb(240, 240, 240)
        End Try

    End Sub

    Private Sub btnDr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDr2.Click
        ' drive is a shared field that other routines also reassign. If GetDriveInfo throws, for
        ' example on an invalid drive letter, the heading is skipped together with the details.
        ' The heading then keeps naming the drive whose details are still shown.
        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv2)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv2
            detailníInformace()
        Catch ex As Exception

        End Try
        historieDrive = drv2
        ' Loading must come before display, because historieZobrazeníDat reads only the in-memory
        ' array.
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
    End Sub

    Private Sub btnDr5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDr5.Click
        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv5)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv5
            detailníInformace()
        Catch ex As Exception

        End Try
        historieDrive = drv5
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
    End Sub

    Private Sub btnDr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDr3.Click
        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv3)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv3
            detailníInformace()
        Catch ex As Exception

        End Try
        historieDrive = drv3
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
    End Sub

    Private Sub btnDr4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDr4.Click
        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv4)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv4
            detailníInformace()
        Catch ex As Exception

        End Try
        historieDrive = drv4
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        historieNačítání()
        historiePosun()
        historieZobrazeníDat()
    End Sub

    Private Sub KryptonPanel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel5.Paint

    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        ' The six texts are saved as typed, without any check, under the same Drive keys that
        ' NačítáníIkonTlačítek reads with its C to H defaults. An empty box stores an empty value
        ' rather than removing the key. That value then gets the fallback icon instead of the
        ' default letter.
        ini.Write("Drive", "drv1", KryptonTextBox1.Text)
        ini.Write("Drive", "drv2", KryptonTextBox2.Text)
        ini.Write("Drive", "drv3", KryptonTextBox3.Text)
        ini.Write("Drive", "drv4", KryptonTextBox4.Text)
        ini.Write("Drive", "drv5", KryptonTextBox5.Text)
        ini.Write("Drive", "drv6", KryptonTextBox6.Text)
        ' This handler reloads neither the drive fields nor the icons, so the new letters take
        ' effect only after a restart.
        MsgBox("Pro provedení změn je nutné restartovat program")
    End Sub

    Private Sub KryptonCheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton1.Click
        ' Checked already holds the new state when Click is raised, so the group's visibility
        ' follows the button.
        If KryptonCheckButton1.Checked = True Then
            KryptonHeaderGroup4.Visible = True
        Else
            KryptonHeaderGroup4.Visible = False
        End If
    End Sub

    Private Sub KryptonLabel20_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonLabel20.Paint

    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Dim verzesoub As String

        Try

            ' The arguments after the file name mean no user name or password, no progress UI, a
            ' 999999 ms timeout and overwrite on, so an old dwn.txt is replaced. The "/" and "\"
            ' separators name the same file on Windows.
            My.Computer.Network.DownloadFile("http://www.drivetool.example/aktual/vergds.txt", My.Application.Info.DirectoryPath & "/dwn.txt", Nothing, Nothing, False, 999999, True)

            ' Only the first line of the downloaded file is read as the version. File number 1 is
            ' closed both here and in the catch, so it is released on either path.
            FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)

            verzesoub = LineInput(1)
            FileClose(1)

            If verzesoub > verzeprogramu Then
                If MsgBox("Byla nalezena novější verze " & verzesoub & vbNewLine & "Chcete jí stáhnout a nainstalovat?", MsgBoxStyle.YesNo, "Kontrola aktualizací") = MsgBoxResult.Yes Then
                    ' showUI is True here, so this larger download shows a progress dialog.
                    My.Computer.Network.DownloadFile("https://www.drivetool.example/download/gds.exe", My.Application.Info.DirectoryPath & "\gds.exe", Nothing, Nothing, True, 999999, True)
                    ' Process.Start returns at once, and this program keeps running while the
                    ' installer starts.
                    Process.Start(My.Application.Info.DirectoryPath & "\gds.exe")

                End If
            Else
                MsgBox("Používáte nejnovější verzi programu")
            End If

        Catch ex As Exception
            ' Any failure lands here, whether in a download, in reading the file or in starting
            ' the installer.
            FileClose(1)
            MsgBox("Kontrolu aktualizací nelze dokončit")
        End Try

    End Sub

    ''' <summary>
    ''' Same check as KryptonButton1_Click, except that it stays silent when no newer version is
    ''' found. A failure still shows a message box.
    ''' </summary>
    Sub kontrolaNovéverze()
        Dim verzesoub As String

        Try

            My.Computer.Network.DownloadFile("http://www.drivetool.example/aktual/vergds.txt", My.Application.Info.DirectoryPath & "/dwn.txt", Nothing, Nothing, False, 999999, True)

            FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)

            verzesoub = LineInput(1)
            FileClose(1)

            If verzesoub > verzeprogramu Then
                If MsgBox("Byla nalezena novější verze " & verzesoub & vbNewLine & "Chcete jí stáhnout a nainstalovat?", MsgBoxStyle.YesNo, "Kontrola aktualizací") = MsgBoxResult.Yes Then
                    My.Computer.Network.DownloadFile("https://www.drivetool.example/download/gds.exe", My.Application.Info.DirectoryPath & "\gds.exe", Nothing, Nothing, True, 999999, True)
                    Process.Start(My.Application.Info.DirectoryPath & "\gds.exe")

                End If
            Else

            End If

        Catch ex As Exception
            FileClose(1)
            MsgBox("Kontrolu aktualizací nelze dokončit")
        End Try
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Process.Start("http://www.drivetool.example")
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Process.Start("mailto:support@drivetool.example")
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. It uses file number 2 so it doesn't clash with an update check
    ''' that has number 1 open.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim verzesoub As String
        Try

            My.Computer.Network.DownloadFile("http://www.drivetool.example/aktual/vernew.txt", My.Application.Info.DirectoryPath & "\dwnn.txt", Nothing, Nothing, False, 999999, True)

            FileOpen(2, My.Application.Info.DirectoryPath & "\dwnn.txt", OpenMode.Input)

            verzesoub = LineInput(2)
            FileClose(2)

            ' Both sides are strings, so < compares them character by character. Digit strings of
            ' equal length order like numbers: "123" < "124". Unequal lengths do not: "9" is
            ' greater than "10".
            If ini.ReadString("New", "last", "20090101") < verzesoub Then

                My.Computer.Network.DownloadFile("http://www.drivetool.example/aktual/new.png", My.Application.Info.DirectoryPath & "\new.png", Nothing, Nothing, False, 999999, True)
                ' The marker is saved only after the image download succeeds, so a failed download
                ' is tried again on the next run.
                ini.Write("New", "last", verzesoub)
                ' Invoke runs the dialog on the UI thread and waits for it. DoWork does not finish
                ' until the dialog is closed.
                Invoke(New MethodInvoker(Sub() Form2.ShowDialog()))
            End If
        Catch ex As Exception
            FileClose(2)
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes this a one-shot. A second RunWorkerAsync while the
        ' worker is busy would throw InvalidOperationException.
        Timer1.Enabled = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        AktivacniDialog.ShowDialog()
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The activation entry is compared with one fixed value. A missing key reads as "0", which
        ' never matches it.
        If iniAct.ReadString("ActDate", "7286-1400-0407", "0") <> "1537884629" Then
            AktivacniDialog.ShowDialog()
        End If

        ' The entry is read again after the dialog, so a value saved while the dialog was open
        ' hides the button at once.
        If iniAct.ReadString("ActDate", "7286-1400-0407", "0") <> "1537884629" Then
            KryptonButton4.Visible = True
        Else
            KryptonButton4.Visible = False
        End If
    End Sub
End Class
