' Form1 is a Krypton-styled window whose constructor loads settings before building its controls.
' It opens set.ini next to the executable and reads six drive letters from its Drive section. It
' selects the first of them for history, sizes a 4 by 10 string table, and opens a second INI
' reader in the Windows system folder. It also records a version string. All of this happens
' before InitializeComponent, so anything that runs while the controls are being built already
' sees these fields. Dispose releases the designer's component container and then the base form.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File
Imports System.Threading
Imports System.Data.OleDb
Imports Gold__DriveSpace_3.workIni

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The hisP and hisD labels are declared with WithEvents like the other controls, so handlers
    ''' can bind to them with Handles clauses. Their layout and wiring sit with the rest of the
    ''' designer-created controls.
    ''' </summary>
    Friend WithEvents hisP3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisP4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisP5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisP6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisP7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisP8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisP9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD0 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents hisD8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel4 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonButton3 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonTextBox6 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonTextBox5 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonTextBox4 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonTextBox3 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonTextBox2 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonTextBox1 As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents KryptonButton5 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel25 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel26 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel23 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel21 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeaderGroup4 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents KryptonButton4 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel28 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel27 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' BackgroundWorker1 and Timer1 are declared here as the form's background and periodic
    ''' components. They run only once they are started, and Timer1 raises Tick on the UI thread.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents KryptonBorderEdge10 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge9 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge8 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge7 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge6 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge12 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonBorderEdge11 As ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
    Friend WithEvents KryptonLabel29 As ComponentFactory.Krypton.Toolkit.KryptonLabel

    '-----------------------------
    Dim drive As DriveInfo
    ''' <summary>
    ''' These form-level fields are filled by the constructor and shared by the whole instance. They
    ''' live as long as the form does.
    ''' </summary>
    Dim jednotka As String
    Dim ini As workIni.IniReader
    Dim drv1 As String
    Dim drv2 As String
    Dim drv3 As String
    Dim drv4 As String
    Dim drv5 As String
    Dim drv6 As String
    Dim historieDrive As String
    ''' <summary>
    ''' The history table is a two-dimensional string array that starts as Nothing. It is given its
    ''' size only in the constructor.
    ''' </summary>
    Dim historie(,) As String
    Dim iniAct As workIni.IniReader
    Dim verzeprogramu As String
    '-----------------------------
    Public Sub New()
        MyBase.New()
        ' My.Application.Info.DirectoryPath is the folder holding the running assembly, so set.ini
        ' is looked up beside the program, not in the current working directory.
        ini = New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")

        ' Each drive key is read with its own letter as the third argument, C for drv1 through H
        ' for drv6. The six slots therefore carry distinct letters unless the INI file sets them
        ' otherwise.
        drv1 = ini.ReadString("Drive", "drv1", "C")
        drv2 = ini.ReadString("Drive", "drv2", "D")
        drv3 = ini.ReadString("Drive", "drv3", "E")
        drv4 = ini.ReadString("Drive", "drv4", "F")
        drv5 = ini.ReadString("Drive", "drv5", "G")
        drv6 = ini.ReadString("Drive", "drv6", "H")

        ' The history drive starts as whatever drv1 holds after the read, C in the case above. It
        ' copies the value, so a later change to drv1 does not follow into it.
        historieDrive = drv1
        ' In VB a ReDim bound is the upper index, not a count. (3, 9) gives rows 0 to 3 and
        ' columns 0 to 9, which makes 4 × 10 = 40 slots, each Nothing until assigned.
        ReDim historie(3, 9)

        ' SpecialFolder.System resolves to the Windows system directory. This reader is therefore
        ' separate from the per-install set.ini above.
        iniAct = New workIni.IniReader(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\myGold.ini")

        ' The version is held as plain text, not as a number or a Version object.
        verzeprogramu = "3.0"

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    '-----------------------------------------------------------------------

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws. Without it the base form could be left undisposed.
        Try
            ' The container is touched only on an explicit Dispose, when disposing is True. During
            ' finalization other managed objects may already be gone, and components stays Nothing
            ' if nothing was added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call comes last, after the form's own resources are freed, and receives the
            ' same disposing flag.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
