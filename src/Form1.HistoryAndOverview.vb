' Tracks and shows disk usage for the drives chosen in the settings file. It keeps a ten-slot
' usage history per drive and a quick-overview bar for each of six configured drives. The history
' lives in the ini file in a section named after the drive: keys "0/n" hold a day.month date and
' keys "1/n" hold the used percentage, with slot 0 the newest. historieNačítání copies that
' section into the shared historie array, historieZobrazeníDat draws it as labels and bars, and
' historiePosun writes a new reading by shifting the array's values one slot older. historieDrive
' selects the section for all of them, and the shared drive field holds whichever drive was
' queried last.
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
#Region "Graf"


    ''' <summary>
    ''' Copies the twenty values of historieDrive's ini section into historie. Any missing key reads
    ''' as "0", so a drive with no recorded history shows ten zero slots.
    ''' </summary>
    Sub historieNačítání()
        historie(0, 0) = ini.ReadString(historieDrive, "0/0", "0")
        historie(0, 1) = ini.ReadString(historieDrive, "0/1", "0")
        historie(0, 2) = ini.ReadString(historieDrive, "0/2", "0")
        historie(0, 3) = ini.ReadString(historieDrive, "0/3", "0")
        historie(0, 4) = ini.ReadString(historieDrive, "0/4", "0")
        historie(0, 5) = ini.ReadString(historieDrive, "0/5", "0")
        historie(0, 6) = ini.ReadString(historieDrive, "0/6", "0")
        historie(0, 7) = ini.ReadString(historieDrive, "0/7", "0")
        historie(0, 8) = ini.ReadString(historieDrive, "0/8", "0")
        historie(0, 9) = ini.ReadString(historieDrive, "0/9", "0")
        historie(1, 0) = ini.ReadString(historieDrive, "1/0", "0")
        historie(1, 1) = ini.ReadString(historieDrive, "1/1", "0")
        historie(1, 2) = ini.ReadString(historieDrive, "1/2", "0")
        historie(1, 3) = ini.ReadString(historieDrive, "1/3", "0")
        historie(1, 4) = ini.ReadString(historieDrive, "1/4", "0")
        historie(1, 5) = ini.ReadString(historieDrive, "1/5", "0")
        historie(1, 6) = ini.ReadString(historieDrive, "1/6", "0")
        historie(1, 7) = ini.ReadString(historieDrive, "1/7", "0")
        historie(1, 8) = ini.ReadString(historieDrive, "1/8", "0")
        historie(1, 9) = ini.ReadString(historieDrive, "1/9", "0")
    End Sub
    ''' <summary>
    ''' Fills the ten date labels and ten percent labels and sizes the ten bars from historie, so
    ''' historieNačítání must already have run for the current drive.
    ''' </summary>
    Sub historieZobrazeníDat()

        hisD0.Text = historie(0, 0)
        hisD1.Text = historie(0, 1)
        hisD2.Text = historie(0, 2)
        hisD3.Text = historie(0, 3)
        hisD4.Text = historie(0, 4)
        hisD5.Text = historie(0, 5)
        hisD6.Text = historie(0, 6)
        hisD7.Text = historie(0, 7)
        hisD8.Text = historie(0, 8)
        hisD9.Text = historie(0, 9)

        hisP0.Text = historie(1, 0) & "%"
        hisP1.Text = historie(1, 1) & "%"
        hisP2.Text = historie(1, 2) & "%"
        hisP3.Text = historie(1, 3) & "%"
        hisP4.Text = historie(1, 4) & "%"
        hisP5.Text = historie(1, 5) & "%"
        hisP6.Text = historie(1, 6) & "%"
        hisP7.Text = historie(1, 7) & "%"
        hisP8.Text = historie(1, 8) & "%"
        hisP9.Text = historie(1, 9) & "%"

        ' Each bar is collapsed to zero height before it is moved, then given its final height
        ' below.
        hisG0.Size = New Size(21, 0)
        hisG1.Size = New Size(21, 0)
        hisG2.Size = New Size(21, 0)
        hisG3.Size = New Size(21, 0)
        hisG4.Size = New Size(21, 0)
        hisG5.Size = New Size(21, 0)
        hisG6.Size = New Size(21, 0)
        hisG7.Size = New Size(21, 0)
        hisG8.Size = New Size(21, 0)
        hisG9.Size = New Size(21, 0)

        ' Bars grow upward from a fixed bottom edge at y = 131, with the top placed percent pixels
        ' above it. For example, 40% puts the top at 91 with a height of 40, and 100% puts the top
        ' at 31.
        hisG0.Location = New Point(hisG0.Location.X, 131 - historie(1, 0))
        hisG1.Location = New Point(hisG1.Location.X, 131 - historie(1, 1))
        hisG2.Location = New Point(hisG2.Location.X, 131 - historie(1, 2))
        hisG3.Location = New Point(hisG3.Location.X, 131 - historie(1, 3))
        hisG4.Location = New Point(hisG4.Location.X, 131 - historie(1, 4))
        hisG5.Location = New Point(hisG5.Location.X, 131 - historie(1, 5))
        hisG6.Location = New Point(hisG6.Location.X, 131 - historie(1, 6))
        hisG7.Location = New Point(hisG7.Location.X, 131 - historie(1, 7))
        hisG8.Location = New Point(hisG8.Location.X, 131 - historie(1, 8))
        hisG9.Location = New Point(hisG9.Location.X, 131 - historie(1, 9))

        hisG0.Size = New Size(21, historie(1, 0))
        hisG1.Size = New Size(21, historie(1, 1))
        hisG2.Size = New Size(21, historie(1, 2))
        hisG3.Size = New Size(21, historie(1, 3))
        hisG4.Size = New Size(21, historie(1, 4))
        hisG5.Size = New Size(21, historie(1, 5))
        hisG6.Size = New Size(21, historie(1, 6))
        hisG7.Size = New Size(21, historie(1, 7))
        hisG8.Size = New Size(21, historie(1, 8))
        hisG9.Size = New Size(21, historie(1, 9))

    End Sub
    ''' <summary>
    ''' Writes a new reading into the ini file, not into historie. Each slot n takes the in-memory
    ''' value of slot n-1, the old slot 9 is dropped, and slot 0 gets the current usage and today's
    ''' date. Because the shifted values come from historie, it must hold this same drive's data;
    ''' call historieNačítání again afterwards to display the new reading.
    ''' </summary>
    Sub historiePosun()

        ini.Write(historieDrive, "1/9", historie(1, 8))
        ini.Write(historieDrive, "1/8", historie(1, 7))
        ini.Write(historieDrive, "1/7", historie(1, 6))
        ini.Write(historieDrive, "1/6", historie(1, 5))
        ini.Write(historieDrive, "1/5", historie(1, 4))
        ini.Write(historieDrive, "1/4", historie(1, 3))
        ini.Write(historieDrive, "1/3", historie(1, 2))
        ini.Write(historieDrive, "1/2", historie(1, 1))
        ini.Write(historieDrive, "1/1", historie(1, 0))
        Dim historieDR As Integer
        Try
            ' Reuses the shared drive field, so after this call it refers to historieDrive.
            drive = My.Computer.FileSystem.GetDriveInfo(historieDrive)
            ' Uses floating division and then truncates with Int. For example, 500 GB total with
            ' 125 GB free gives 100*375/500 = 75, and 156 used of 256 gives 60.9, which is stored
            ' as 60.
            historieDR = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
        Catch

            ' A drive that cannot be queried is recorded as 0% rather than stopping the shift.
            historieDR = 0
        End Try
        ini.Write(historieDrive, "1/0", historieDR)

        ini.Write(historieDrive, "0/9", historie(0, 8))
        ini.Write(historieDrive, "0/8", historie(0, 7))
        ini.Write(historieDrive, "0/7", historie(0, 6))
        ini.Write(historieDrive, "0/6", historie(0, 5))
        ini.Write(historieDrive, "0/5", historie(0, 4))
        ini.Write(historieDrive, "0/4", historie(0, 3))
        ini.Write(historieDrive, "0/3", historie(0, 2))
        ini.Write(historieDrive, "0/2", historie(0, 1))
        ini.Write(historieDrive, "0/1", historie(0, 0))
        ' The date is stored as day.month. with no padding and no year, so 7 March becomes "7.3.".
        ini.Write(historieDrive, "0/0", My.Computer.Clock.LocalTime.Day & "." & My.Computer.Clock.LocalTime.Month & ".")
    End Sub
    ''' <summary>
    ''' Zeroes only the in-memory historie array; the ini file keeps its values until historiePosun
    ''' overwrites them.
    ''' </summary>
    Sub historieVyčistit()
        historie(0, 0) = 0
        historie(0, 1) = 0
        historie(0, 2) = 0
        historie(0, 3) = 0
        historie(0, 4) = 0
        historie(0, 5) = 0
        historie(0, 6) = 0
        historie(0, 7) = 0
        historie(0, 8) = 0
        historie(0, 9) = 0
        historie(1, 0) = 0
        historie(1, 1) = 0
        historie(1, 2) = 0
        historie(1, 3) = 0
        historie(1, 4) = 0
        historie(1, 5) = 0
        historie(1, 6) = 0
        historie(1, 7) = 0
        historie(1, 8) = 0
        historie(1, 9) = 0

    End Sub
#End Region
    ''' <summary>
    ''' Reads the drive letters of the six slots from the ini "Drive" section, with defaults C
    ''' through H. It shows the matching letter image on each main-panel button and on its
    ''' quick-overview image.
    ''' </summary>
    Sub NačítáníIkonTlačítek()
        Dim drIco As Image
        Dim drvc As String = "" 'Drive Letter from config file
        For i = 1 To 6
            If i = 1 Then drvc = ini.ReadString("Drive", "drv1", "C")
            If i = 2 Then drvc = ini.ReadString("Drive", "drv2", "D")
            If i = 3 Then drvc = ini.ReadString("Drive", "drv3", "E")
            If i = 4 Then drvc = ini.ReadString("Drive", "drv4", "F")
            If i = 5 Then drvc = ini.ReadString("Drive", "drv5", "G")
            If i = 6 Then drvc = ini.ReadString("Drive", "drv6", "H")

            ' Only the listed letters A to Z get a letter image; any other value, such as "C:",
            ' falls to the generic _7 image.
            Select Case drvc
                Case "A" : drIco = My.Resources.a
                Case "B" : drIco = My.Resources.b
                Case "C" : drIco = My.Resources.c
                Case "D" : drIco = My.Resources.d
                Case "E" : drIco = My.Resources.e
                Case "F" : drIco = My.Resources.f
                Case "G" : drIco = My.Resources.g
                Case "H" : drIco = My.Resources.h
                Case "I" : drIco = My.Resources.i
                Case "J" : drIco = My.Resources.j
                Case "K" : drIco = My.Resources.k
                Case "L" : drIco = My.Resources.l
                Case "M" : drIco = My.Resources.m
                Case "N" : drIco = My.Resources.n
                Case "O" : drIco = My.Resources.o
                Case "P" : drIco = My.Resources.p
                Case "Q" : drIco = My.Resources.q
                Case "R" : drIco = My.Resources.r
                Case "S" : drIco = My.Resources.s
                Case "T" : drIco = My.Resources.t
                Case "U" : drIco = My.Resources.u
                Case "V" : drIco = My.Resources.v
                Case "W" : drIco = My.Resources.w
                Case "X" : drIco = My.Resources.x
                Case "Y" : drIco = My.Resources.y
                Case "Z" : drIco = My.Resources.z
                Case Else : drIco = My.Resources._7
            End Select
            'Tlačitko s ikonou na hlavním panelu
            If i = 1 Then btnDr1.Values.Image = drIco : rp01img.Image = drIco
            If i = 2 Then btnDr2.Values.Image = drIco : rp02img.Image = drIco
            If i = 3 Then btnDr3.Values.Image = drIco : rp03img.Image = drIco
            If i = 4 Then btnDr4.Values.Image = drIco : rp04img.Image = drIco
            If i = 5 Then btnDr5.Values.Image = drIco : rp05img.Image = drIco
            If i = 6 Then btnDr6.Values.Image = drIco : rp06img.Image = drIco
        Next
    End Sub

    ''' <summary>
    ''' Updates the six quick-overview bars for drv1 to drv6. Each bar's width in pixels equals the
    ''' drive's used percent, so a full drive gives a 100-pixel bar. A drive that throws while being
    ''' read, for example one that is not ready, gets a full-width grey bar and "?" instead.
    ''' </summary>
    Private Sub RychlýPřehled()
        Dim využitíRP As Integer 'Rychlý Přehled

        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv1)
            ' Same truncating formula as in historiePosun, so 60.9% is shown as 60% and a 60-pixel
            ' bar.
            využitíRP = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
            RP01.Size = New Size(využitíRP, RP01.Size.Height)
            rp01lbl.Text = využitíRP & "%"
            RP01.BackColor = Color.FromArgb(192, 255, 191)
        Catch ex As Exception
            RP01.Size = New Size(100, RP01.Size.Height)
            rp01lbl.Text = "?"
            RP01.BackColor = Color.FromArgb(240, 240, 240)
        End Try

        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv2)
            využitíRP = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
            ' All bars take their height from RP01, so the six bars share one height.
            RP02.Size = New Size(využitíRP, RP01.Size.Height)
            rp02lbl.Text = využitíRP & "%"
            RP02.BackColor = Color.FromArgb(192, 255, 191)
        Catch ex As Exception
            RP02.Size = New Size(100, RP01.Size.Height)
            rp02lbl.Text = "?"
            RP02.BackColor = Color.FromArgb(240, 240, 240)
        End Try

        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv3)
            využitíRP = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
            RP03.Size = New Size(využitíRP, RP01.Size.Height)
            rp03lbl.Text = využitíRP & "%"
            RP03.BackColor = Color.FromArgb(192, 255, 191)
        Catch ex As Exception
            RP03.Size = New Size(100, RP01.Size.Height)
            rp03lbl.Text = "?"
            RP03.BackColor = Color.FromArgb(240, 240, 240)
        End Try

        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv4)
            využitíRP = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
            RP04.Size = New Size(využitíRP, RP01.Size.Height)
            rp04lbl.Text = využitíRP & "%"
            RP04.BackColor = Color.FromArgb(192, 255, 191)
        Catch ex As Exception
            RP04.Size = New Size(100, RP01.Size.Height)
            rp04lbl.Text = "?"
            RP04.BackColor = Color.FromArgb(240, 240, 240)
        End Try

        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv5)
            využitíRP = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
            RP05.Size = New Size(využitíRP, RP01.Size.Height)
            rp05lbl.Text = využitíRP & "%"
            RP05.BackColor = Color.FromArgb(192, 255, 191)
        Catch ex As Exception
            RP05.Size = New Size(100, RP01.Size.Height)
            rp05lbl.Text = "?"
            RP05.BackColor = Color.FromArgb(240, 240, 240)
        End Try

        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv6)

            využitíRP = Int(100 * (drive.TotalSize - drive.TotalFreeSpace) / drive.TotalSize)
            RP06.Size = New Size(využitíRP, RP01.Size.Height)
            rp06lbl.Text = využitíRP & "%"
            RP06.BackColor = Color.FromArgb(192, 255, 191)
        Catch ex As Exception
            RP06.Size = New Size(100, RP01.Size.Height)
            rp06lbl.Text = "?"
            RP06.BackColor = Color.FromArgb(240, 240, 240)
        End Try
    End Sub

    ''' <summary>
    ''' Shows details and history for the sixth slot. If reading the drive fails, the error is
    ''' swallowed and the detail heading keeps its previous text. The history below is still loaded
    ''' from the ini file for drv6 in that case.
    ''' </summary>
    Private Sub btnDr6_Click(sender As Object, e As EventArgs) Handles btnDr6.Click
        Try
            ' drive is assigned just before detailníInformace is called; RychlýPřehled and
            ' historiePosun also overwrite this shared field.
            drive = My.Computer.FileSystem.GetDriveInfo(drv6)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv6
            detailníInformace()
        Catch ex As Exception

        End Try
        ' historieDrive has to be set before historieNačítání, because it names the ini section
        ' the history is read from.
        historieDrive = drv6
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
    End Sub

    ''' <summary>
    ''' Same sequence as btnDr6_Click, applied to the first slot, drv1.
    ''' </summary>
    Private Sub btnDr1_Click(sender As Object, e As EventArgs) Handles btnDr1.Click
        Try
            drive = My.Computer.FileSystem.GetDriveInfo(drv1)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv1
            detailníInformace()
        Catch ex As Exception

        End Try
        historieDrive = drv1
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
    End Sub
End Class
