' Runs when the form loads: saves the version and install path to the INI file, builds the
' summary, icons and first drive's detail panel, and processes history for six drives. It then
' shows the first drive's history and checks for a newer version.
Imports System.ComponentModel
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'zapsání verze a path do INI
        iniAct.Write("Gold! DriveSpace", "verze", verzeprogramu)
        iniAct.Write("Gold! DriveSpace", "path", My.Application.Info.DirectoryPath)

        Call RychlýPřehled()
        Call NačítáníIkonTlačítek()
        'detailní info
        Try
            ' Any exception here is swallowed by the empty Catch, so loading continues without
            ' detail info.
            drive = My.Computer.FileSystem.GetDriveInfo(drv1)
            KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce " & drv1
            Call detailníInformace()
        Catch
        End Try

        'načtení historie pro všechny jednotky
        'základní nastavení proměnných
        historieDrive = drv1
        ' historieDrive selects the drive the next history calls act on, so it is set before each
        ' triple.
        historieNačítání()
        historiePosun()
        historieVyčistit()
        historieDrive = drv2
        historieNačítání()
        historiePosun()
        historieVyčistit()
        historieDrive = drv3
        historieNačítání()
        historiePosun()
        historieVyčistit()
        historieDrive = drv4
        historieNačítání()
        historiePosun()
        historieVyčistit()
        historieDrive = drv5
        historieNačítání()
        historiePosun()
        historieVyčistit()
        historieDrive = drv6
        historieNačítání()
        historiePosun()
        historieVyčistit()
        'do pole úplně nahoře
        KryptonTextBox1.Text = drv1
        KryptonTextBox2.Text = drv2
        KryptonTextBox3.Text = drv3
        KryptonTextBox4.Text = drv4
        KryptonTextBox5.Text = drv5
        KryptonTextBox6.Text = drv6

        'vyvolání načítání prvního disku pro historii
        historieDrive = drv1
        ' Reloading drv1 here makes the shown history match drv1, not drv6, the last drive
        ' processed.
        historieNačítání()
        historieZobrazeníDat()
        KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky " & historieDrive
        'update systémy
        Call kontrolaNovéverze()
        'end: update systémy
    End Sub

End Class
