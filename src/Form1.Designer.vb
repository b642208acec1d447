Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge10 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge9 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge8 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge7 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge6 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.btnDr6 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnDr5 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnDr4 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnDr3 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnDr2 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.btnDr1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.RP06 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.RP05 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.RP04 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RP03 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RP02 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RP01 = New System.Windows.Forms.Panel
        Me.rp06lbl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rp05lbl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rp04lbl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rp03lbl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rp02lbl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rp01lbl = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rp06img = New System.Windows.Forms.PictureBox
        Me.rp05img = New System.Windows.Forms.PictureBox
        Me.rp04img = New System.Windows.Forms.PictureBox
        Me.rp03img = New System.Windows.Forms.PictureBox
        Me.rp02img = New System.Windows.Forms.PictureBox
        Me.rp01img = New System.Windows.Forms.PictureBox
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diVolnéMísto = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diVyužitéMísto = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diTyp = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diPopisJednotky = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.diCelkováVelikost = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.hisG3 = New System.Windows.Forms.Panel
        Me.hisG6 = New System.Windows.Forms.Panel
        Me.hisG0 = New System.Windows.Forms.Panel
        Me.hisG1 = New System.Windows.Forms.Panel
        Me.hisG2 = New System.Windows.Forms.Panel
        Me.hisG4 = New System.Windows.Forms.Panel
        Me.hisG5 = New System.Windows.Forms.Panel
        Me.hisG7 = New System.Windows.Forms.Panel
        Me.hisG8 = New System.Windows.Forms.Panel
        Me.hisG9 = New System.Windows.Forms.Panel
        Me.hisP0 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisP9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD0 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.hisD9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonBorderEdge5 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge4 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge3 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonCheckButton1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonTextBox6 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonTextBox5 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonTextBox4 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonTextBox3 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonTextBox1 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.KryptonBorderEdge12 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonBorderEdge11 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonHeaderGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.rp06img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rp05img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rp04img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rp03img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rp02img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rp01img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup3.Panel.SuspendLayout()
        Me.KryptonHeaderGroup3.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        CType(Me.KryptonHeaderGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonHeaderGroup4.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup4.Panel.SuspendLayout()
        Me.KryptonHeaderGroup4.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge10)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge9)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge8)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge7)
        Me.KryptonPanel1.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.btnDr6)
        Me.KryptonPanel1.Controls.Add(Me.btnDr5)
        Me.KryptonPanel1.Controls.Add(Me.btnDr4)
        Me.KryptonPanel1.Controls.Add(Me.btnDr3)
        Me.KryptonPanel1.Controls.Add(Me.btnDr2)
        Me.KryptonPanel1.Controls.Add(Me.btnDr1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(5, 7)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonPanel1.Size = New System.Drawing.Size(245, 66)
        Me.KryptonPanel1.TabIndex = 0
        '
        'KryptonBorderEdge10
        '
        Me.KryptonBorderEdge10.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge10.Location = New System.Drawing.Point(197, 20)
        Me.KryptonBorderEdge10.Name = "KryptonBorderEdge10"
        Me.KryptonBorderEdge10.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge10.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge10.TabIndex = 57
        Me.KryptonBorderEdge10.Text = "KryptonBorderEdge10"
        '
        'KryptonBorderEdge9
        '
        Me.KryptonBorderEdge9.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(159, 20)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
        Me.KryptonBorderEdge9.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge9.TabIndex = 56
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(83, 20)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge8.TabIndex = 55
        Me.KryptonBorderEdge8.Text = "KryptonBorderEdge8"
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(121, 20)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge7.TabIndex = 54
        Me.KryptonBorderEdge7.Text = "KryptonBorderEdge7"
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(45, 20)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge6.TabIndex = 53
        Me.KryptonBorderEdge6.Text = "KryptonBorderEdge6"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel1.Location = New System.Drawing.Point(36, 1)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel1.Size = New System.Drawing.Size(172, 19)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Text = "Zobrazit podrobnosti o jednotce"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Zobrazit podrobnosti o jednotce"
        '
        'btnDr6
        '
        Me.btnDr6.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDr6.Location = New System.Drawing.Point(198, 20)
        Me.btnDr6.Name = "btnDr6"
        Me.btnDr6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDr6.Size = New System.Drawing.Size(38, 38)
        Me.btnDr6.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomRight
        Me.btnDr6.StateCommon.Border.Rounding = 4
        Me.btnDr6.TabIndex = 5
        Me.btnDr6.TabStop = False
        Me.btnDr6.Values.ExtraText = ""
        Me.btnDr6.Values.Image = My.Resources.Resources._7
        Me.btnDr6.Values.Text = ""
        '
        'btnDr5
        '
        Me.btnDr5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDr5.Location = New System.Drawing.Point(160, 20)
        Me.btnDr5.Name = "btnDr5"
        Me.btnDr5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDr5.Size = New System.Drawing.Size(38, 38)
        Me.btnDr5.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottom
        Me.btnDr5.StateCommon.Border.Rounding = 4
        Me.btnDr5.TabIndex = 4
        Me.btnDr5.TabStop = False
        Me.btnDr5.Values.ExtraText = ""
        Me.btnDr5.Values.Image = My.Resources.Resources._7
        Me.btnDr5.Values.Text = ""
        '
        'btnDr4
        '
        Me.btnDr4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDr4.Location = New System.Drawing.Point(122, 20)
        Me.btnDr4.Name = "btnDr4"
        Me.btnDr4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDr4.Size = New System.Drawing.Size(38, 38)
        Me.btnDr4.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottom
        Me.btnDr4.StateCommon.Border.Rounding = 4
        Me.btnDr4.TabIndex = 3
        Me.btnDr4.TabStop = False
        Me.btnDr4.Values.ExtraText = ""
        Me.btnDr4.Values.Image = My.Resources.Resources._7
        Me.btnDr4.Values.Text = ""
        '
        'btnDr3
        '
        Me.btnDr3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDr3.Location = New System.Drawing.Point(84, 20)
        Me.btnDr3.Name = "btnDr3"
        Me.btnDr3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDr3.Size = New System.Drawing.Size(38, 38)
        Me.btnDr3.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottom
        Me.btnDr3.StateCommon.Border.Rounding = 4
        Me.btnDr3.TabIndex = 2
        Me.btnDr3.TabStop = False
        Me.btnDr3.Values.ExtraText = ""
        Me.btnDr3.Values.Image = My.Resources.Resources._7
        Me.btnDr3.Values.Text = ""
        '
        'btnDr2
        '
        Me.btnDr2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDr2.Location = New System.Drawing.Point(46, 20)
        Me.btnDr2.Name = "btnDr2"
        Me.btnDr2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDr2.Size = New System.Drawing.Size(38, 38)
        Me.btnDr2.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottom
        Me.btnDr2.StateCommon.Border.Rounding = 4
        Me.btnDr2.TabIndex = 1
        Me.btnDr2.TabStop = False
        Me.btnDr2.Values.ExtraText = ""
        Me.btnDr2.Values.Image = My.Resources.Resources._7
        Me.btnDr2.Values.Text = ""
        '
        'btnDr1
        '
        Me.btnDr1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.btnDr1.Checked = True
        Me.btnDr1.Location = New System.Drawing.Point(8, 20)
        Me.btnDr1.Name = "btnDr1"
        Me.btnDr1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.btnDr1.Size = New System.Drawing.Size(38, 38)
        Me.btnDr1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeft
        Me.btnDr1.StateCommon.Border.Rounding = 4
        Me.btnDr1.TabIndex = 0
        Me.btnDr1.TabStop = False
        Me.btnDr1.Values.ExtraText = ""
        Me.btnDr1.Values.Image = My.Resources.Resources._7
        Me.btnDr1.Values.Text = ""
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup1.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup1.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup1.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(5, 79)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        Me.KryptonHeaderGroup1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Panel6)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Panel5)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Panel4)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Panel3)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Panel2)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.Panel1)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp06lbl)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp05lbl)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp04lbl)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp03lbl)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp02lbl)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp01lbl)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp06img)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp05img)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp04img)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp03img)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp02img)
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.rp01img)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(447, 139)
        Me.KryptonHeaderGroup1.TabIndex = 1
        Me.KryptonHeaderGroup1.Text = "Rychlý přehled využití jednotek"
        Me.KryptonHeaderGroup1.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Rychlý přehled využití jednotek"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup1.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup1.ValuesSecondary.Image = Nothing
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Honeydew
        Me.Panel6.Controls.Add(Me.RP06)
        Me.Panel6.Location = New System.Drawing.Point(277, 78)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(100, 21)
        Me.Panel6.TabIndex = 15
        '
        'RP06
        '
        Me.RP06.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.RP06.Location = New System.Drawing.Point(0, 0)
        Me.RP06.Name = "RP06"
        Me.RP06.Size = New System.Drawing.Size(50, 21)
        Me.RP06.TabIndex = 10
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Honeydew
        Me.Panel5.Controls.Add(Me.RP05)
        Me.Panel5.Location = New System.Drawing.Point(277, 44)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(100, 21)
        Me.Panel5.TabIndex = 15
        '
        'RP05
        '
        Me.RP05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.RP05.Location = New System.Drawing.Point(0, 0)
        Me.RP05.Name = "RP05"
        Me.RP05.Size = New System.Drawing.Size(50, 21)
        Me.RP05.TabIndex = 11
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Honeydew
        Me.Panel4.Controls.Add(Me.RP04)
        Me.Panel4.Location = New System.Drawing.Point(277, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(100, 21)
        Me.Panel4.TabIndex = 15
        '
        'RP04
        '
        Me.RP04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.RP04.Location = New System.Drawing.Point(0, 0)
        Me.RP04.Name = "RP04"
        Me.RP04.Size = New System.Drawing.Size(50, 21)
        Me.RP04.TabIndex = 8
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Honeydew
        Me.Panel3.Controls.Add(Me.RP03)
        Me.Panel3.Location = New System.Drawing.Point(53, 78)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(100, 21)
        Me.Panel3.TabIndex = 15
        '
        'RP03
        '
        Me.RP03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.RP03.Location = New System.Drawing.Point(0, 0)
        Me.RP03.Name = "RP03"
        Me.RP03.Size = New System.Drawing.Size(50, 21)
        Me.RP03.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.Controls.Add(Me.RP02)
        Me.Panel2.Location = New System.Drawing.Point(53, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(100, 21)
        Me.Panel2.TabIndex = 14
        '
        'RP02
        '
        Me.RP02.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.RP02.Location = New System.Drawing.Point(0, 0)
        Me.RP02.Name = "RP02"
        Me.RP02.Size = New System.Drawing.Size(50, 21)
        Me.RP02.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Honeydew
        Me.Panel1.Controls.Add(Me.RP01)
        Me.Panel1.Location = New System.Drawing.Point(53, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(100, 21)
        Me.Panel1.TabIndex = 13
        '
        'RP01
        '
        Me.RP01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.RP01.Location = New System.Drawing.Point(0, 0)
        Me.RP01.Name = "RP01"
        Me.RP01.Size = New System.Drawing.Size(50, 21)
        Me.RP01.TabIndex = 4
        '
        'rp06lbl
        '
        Me.rp06lbl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rp06lbl.Location = New System.Drawing.Point(377, 75)
        Me.rp06lbl.Name = "rp06lbl"
        Me.rp06lbl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.rp06lbl.Size = New System.Drawing.Size(58, 28)
        Me.rp06lbl.TabIndex = 9
        Me.rp06lbl.Text = "100%"
        Me.rp06lbl.Values.ExtraText = ""
        Me.rp06lbl.Values.Image = Nothing
        Me.rp06lbl.Values.Text = "100%"
        '
        'rp05lbl
        '
        Me.rp05lbl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rp05lbl.Location = New System.Drawing.Point(377, 41)
        Me.rp05lbl.Name = "rp05lbl"
        Me.rp05lbl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.rp05lbl.Size = New System.Drawing.Size(58, 28)
        Me.rp05lbl.TabIndex = 8
        Me.rp05lbl.Text = "100%"
        Me.rp05lbl.Values.ExtraText = ""
        Me.rp05lbl.Values.Image = Nothing
        Me.rp05lbl.Values.Text = "100%"
        '
        'rp04lbl
        '
        Me.rp04lbl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rp04lbl.Location = New System.Drawing.Point(377, 7)
        Me.rp04lbl.Name = "rp04lbl"
        Me.rp04lbl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.rp04lbl.Size = New System.Drawing.Size(58, 28)
        Me.rp04lbl.TabIndex = 7
        Me.rp04lbl.Text = "100%"
        Me.rp04lbl.Values.ExtraText = ""
        Me.rp04lbl.Values.Image = Nothing
        Me.rp04lbl.Values.Text = "100%"
        '
        'rp03lbl
        '
        Me.rp03lbl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rp03lbl.Location = New System.Drawing.Point(154, 75)
        Me.rp03lbl.Name = "rp03lbl"
        Me.rp03lbl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.rp03lbl.Size = New System.Drawing.Size(58, 28)
        Me.rp03lbl.TabIndex = 9
        Me.rp03lbl.Text = "100%"
        Me.rp03lbl.Values.ExtraText = ""
        Me.rp03lbl.Values.Image = Nothing
        Me.rp03lbl.Values.Text = "100%"
        '
        'rp02lbl
        '
        Me.rp02lbl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rp02lbl.Location = New System.Drawing.Point(154, 41)
        Me.rp02lbl.Name = "rp02lbl"
        Me.rp02lbl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.rp02lbl.Size = New System.Drawing.Size(58, 28)
        Me.rp02lbl.TabIndex = 8
        Me.rp02lbl.Text = "100%"
        Me.rp02lbl.Values.ExtraText = ""
        Me.rp02lbl.Values.Image = Nothing
        Me.rp02lbl.Values.Text = "100%"
        '
        'rp01lbl
        '
        Me.rp01lbl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rp01lbl.Location = New System.Drawing.Point(154, 7)
        Me.rp01lbl.Name = "rp01lbl"
        Me.rp01lbl.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.rp01lbl.Size = New System.Drawing.Size(58, 28)
        Me.rp01lbl.TabIndex = 7
        Me.rp01lbl.Text = "100%"
        Me.rp01lbl.Values.ExtraText = ""
        Me.rp01lbl.Values.Image = Nothing
        Me.rp01lbl.Values.Text = "100%"
        '
        'rp06img
        '
        Me.rp06img.BackColor = System.Drawing.Color.White
        Me.rp06img.Image = CType(resources.GetObject("rp06img.Image"), System.Drawing.Image)
        Me.rp06img.Location = New System.Drawing.Point(236, 72)
        Me.rp06img.Name = "rp06img"
        Me.rp06img.Size = New System.Drawing.Size(32, 32)
        Me.rp06img.TabIndex = 12
        Me.rp06img.TabStop = False
        '
        'rp05img
        '
        Me.rp05img.BackColor = System.Drawing.Color.White
        Me.rp05img.Image = CType(resources.GetObject("rp05img.Image"), System.Drawing.Image)
        Me.rp05img.Location = New System.Drawing.Point(236, 38)
        Me.rp05img.Name = "rp05img"
        Me.rp05img.Size = New System.Drawing.Size(32, 32)
        Me.rp05img.TabIndex = 9
        Me.rp05img.TabStop = False
        '
        'rp04img
        '
        Me.rp04img.BackColor = System.Drawing.Color.White
        Me.rp04img.Image = CType(resources.GetObject("rp04img.Image"), System.Drawing.Image)
        Me.rp04img.Location = New System.Drawing.Point(236, 4)
        Me.rp04img.Name = "rp04img"
        Me.rp04img.Size = New System.Drawing.Size(32, 32)
        Me.rp04img.TabIndex = 7
        Me.rp04img.TabStop = False
        '
        'rp03img
        '
        Me.rp03img.BackColor = System.Drawing.Color.White
        Me.rp03img.Image = CType(resources.GetObject("rp03img.Image"), System.Drawing.Image)
        Me.rp03img.Location = New System.Drawing.Point(12, 72)
        Me.rp03img.Name = "rp03img"
        Me.rp03img.Size = New System.Drawing.Size(32, 32)
        Me.rp03img.TabIndex = 6
        Me.rp03img.TabStop = False
        '
        'rp02img
        '
        Me.rp02img.BackColor = System.Drawing.Color.White
        Me.rp02img.Image = CType(resources.GetObject("rp02img.Image"), System.Drawing.Image)
        Me.rp02img.Location = New System.Drawing.Point(12, 38)
        Me.rp02img.Name = "rp02img"
        Me.rp02img.Size = New System.Drawing.Size(32, 32)
        Me.rp02img.TabIndex = 5
        Me.rp02img.TabStop = False
        '
        'rp01img
        '
        Me.rp01img.BackColor = System.Drawing.Color.Transparent
        Me.rp01img.Image = CType(resources.GetObject("rp01img.Image"), System.Drawing.Image)
        Me.rp01img.Location = New System.Drawing.Point(12, 4)
        Me.rp01img.Name = "rp01img"
        Me.rp01img.Size = New System.Drawing.Size(32, 32)
        Me.rp01img.TabIndex = 4
        Me.rp01img.TabStop = False
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup2.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup2.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup2.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup2.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup2.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(5, 225)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        Me.KryptonHeaderGroup2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.Panel9)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.diVolnéMísto)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.diVyužitéMísto)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.diTyp)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.diPopisJednotky)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.diCelkováVelikost)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(447, 161)
        Me.KryptonHeaderGroup2.TabIndex = 2
        Me.KryptonHeaderGroup2.Text = "Detailní informace o jednotce"
        Me.KryptonHeaderGroup2.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Detailní informace o jednotce"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup2.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup2.ValuesSecondary.Image = Nothing
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Honeydew
        Me.Panel9.Controls.Add(Me.Panel7)
        Me.Panel9.Location = New System.Drawing.Point(22, 97)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(400, 21)
        Me.Panel9.TabIndex = 16
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(200, 21)
        Me.Panel7.TabIndex = 9
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel13.Location = New System.Drawing.Point(199, 67)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel13.Size = New System.Drawing.Size(47, 28)
        Me.KryptonLabel13.TabIndex = 9
        Me.KryptonLabel13.Text = "50%"
        Me.KryptonLabel13.Values.ExtraText = ""
        Me.KryptonLabel13.Values.Image = Nothing
        Me.KryptonLabel13.Values.Text = "50%"
        '
        'diVolnéMísto
        '
        Me.diVolnéMísto.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.diVolnéMísto.Location = New System.Drawing.Point(374, 69)
        Me.diVolnéMísto.Name = "diVolnéMísto"
        Me.diVolnéMísto.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.diVolnéMísto.Size = New System.Drawing.Size(40, 19)
        Me.diVolnéMísto.TabIndex = 14
        Me.diVolnéMísto.Text = "95 GB"
        Me.diVolnéMísto.Values.ExtraText = ""
        Me.diVolnéMísto.Values.Image = Nothing
        Me.diVolnéMísto.Values.Text = "95 GB"
        '
        'diVyužitéMísto
        '
        Me.diVyužitéMísto.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.diVyužitéMísto.Location = New System.Drawing.Point(101, 69)
        Me.diVyužitéMísto.Name = "diVyužitéMísto"
        Me.diVyužitéMísto.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.diVyužitéMísto.Size = New System.Drawing.Size(34, 19)
        Me.diVyužitéMísto.TabIndex = 13
        Me.diVyužitéMísto.Text = "5 GB"
        Me.diVyužitéMísto.Values.ExtraText = ""
        Me.diVyužitéMísto.Values.Image = Nothing
        Me.diVyužitéMísto.Values.Text = "5 GB"
        '
        'diTyp
        '
        Me.diTyp.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.diTyp.Location = New System.Drawing.Point(226, 46)
        Me.diTyp.Name = "diTyp"
        Me.diTyp.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.diTyp.Size = New System.Drawing.Size(44, 19)
        Me.diTyp.TabIndex = 12
        Me.diTyp.Text = "FAT 16"
        Me.diTyp.Values.ExtraText = ""
        Me.diTyp.Values.Image = Nothing
        Me.diTyp.Values.Text = "FAT 16"
        '
        'diPopisJednotky
        '
        Me.diPopisJednotky.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.diPopisJednotky.Location = New System.Drawing.Point(226, 27)
        Me.diPopisJednotky.Name = "diPopisJednotky"
        Me.diPopisJednotky.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.diPopisJednotky.Size = New System.Drawing.Size(57, 19)
        Me.diPopisJednotky.TabIndex = 11
        Me.diPopisJednotky.Text = "Neznámý"
        Me.diPopisJednotky.Values.ExtraText = ""
        Me.diPopisJednotky.Values.Image = Nothing
        Me.diPopisJednotky.Values.Text = "Neznámý"
        '
        'diCelkováVelikost
        '
        Me.diCelkováVelikost.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.diCelkováVelikost.Location = New System.Drawing.Point(226, 8)
        Me.diCelkováVelikost.Name = "diCelkováVelikost"
        Me.diCelkováVelikost.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.diCelkováVelikost.Size = New System.Drawing.Size(46, 19)
        Me.diCelkováVelikost.TabIndex = 10
        Me.diCelkováVelikost.Text = "100 GB"
        Me.diCelkováVelikost.Values.ExtraText = ""
        Me.diCelkováVelikost.Values.Image = Nothing
        Me.diCelkováVelikost.Values.Text = "100 GB"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel12.Location = New System.Drawing.Point(304, 69)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel12.Size = New System.Drawing.Size(72, 19)
        Me.KryptonLabel12.TabIndex = 8
        Me.KryptonLabel12.Text = "Volné místo:"
        Me.KryptonLabel12.Values.ExtraText = ""
        Me.KryptonLabel12.Values.Image = Nothing
        Me.KryptonLabel12.Values.Text = "Volné místo:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel11.Location = New System.Drawing.Point(22, 69)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel11.Size = New System.Drawing.Size(80, 19)
        Me.KryptonLabel11.TabIndex = 7
        Me.KryptonLabel11.Text = "Využité místo:"
        Me.KryptonLabel11.Values.ExtraText = ""
        Me.KryptonLabel11.Values.Image = Nothing
        Me.KryptonLabel11.Values.Text = "Využité místo:"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel10.Location = New System.Drawing.Point(189, 46)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel10.Size = New System.Drawing.Size(31, 19)
        Me.KryptonLabel10.TabIndex = 6
        Me.KryptonLabel10.Text = "Typ:"
        Me.KryptonLabel10.Values.ExtraText = ""
        Me.KryptonLabel10.Values.Image = Nothing
        Me.KryptonLabel10.Values.Text = "Typ:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel9.Location = New System.Drawing.Point(134, 27)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel9.Size = New System.Drawing.Size(86, 19)
        Me.KryptonLabel9.TabIndex = 5
        Me.KryptonLabel9.Text = "Popis jednotky:"
        Me.KryptonLabel9.Values.ExtraText = ""
        Me.KryptonLabel9.Values.Image = Nothing
        Me.KryptonLabel9.Values.Text = "Popis jednotky:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel8.Location = New System.Drawing.Point(128, 8)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel8.Size = New System.Drawing.Size(92, 19)
        Me.KryptonLabel8.TabIndex = 4
        Me.KryptonLabel8.Text = "Celková velikost:"
        Me.KryptonLabel8.Values.ExtraText = ""
        Me.KryptonLabel8.Values.Image = Nothing
        Me.KryptonLabel8.Values.Text = "Celková velikost:"
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup3.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup3.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup3.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(5, 394)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        Me.KryptonHeaderGroup3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG6)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG0)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG1)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG7)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG8)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisG9)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP0)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP1)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP6)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP7)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP8)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisP9)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD0)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD1)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD6)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD7)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD8)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.hisD9)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonBorderEdge3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonBorderEdge2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(447, 190)
        Me.KryptonHeaderGroup3.TabIndex = 3
        Me.KryptonHeaderGroup3.Text = "Historie využití jednotky"
        Me.KryptonHeaderGroup3.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Historie využití jednotky"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup3.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup3.ValuesSecondary.Image = Nothing
        '
        'hisG3
        '
        Me.hisG3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG3.Location = New System.Drawing.Point(280, 31)
        Me.hisG3.Name = "hisG3"
        Me.hisG3.Size = New System.Drawing.Size(21, 100)
        Me.hisG3.TabIndex = 24
        '
        'hisG6
        '
        Me.hisG6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hisG6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG6.Location = New System.Drawing.Point(169, 31)
        Me.hisG6.Name = "hisG6"
        Me.hisG6.Size = New System.Drawing.Size(21, 100)
        Me.hisG6.TabIndex = 23
        '
        'hisG0
        '
        Me.hisG0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG0.Location = New System.Drawing.Point(391, 31)
        Me.hisG0.Name = "hisG0"
        Me.hisG0.Size = New System.Drawing.Size(21, 100)
        Me.hisG0.TabIndex = 7
        '
        'hisG1
        '
        Me.hisG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG1.Location = New System.Drawing.Point(354, 31)
        Me.hisG1.Name = "hisG1"
        Me.hisG1.Size = New System.Drawing.Size(21, 100)
        Me.hisG1.TabIndex = 22
        '
        'hisG2
        '
        Me.hisG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG2.Location = New System.Drawing.Point(317, 31)
        Me.hisG2.Name = "hisG2"
        Me.hisG2.Size = New System.Drawing.Size(21, 100)
        Me.hisG2.TabIndex = 21
        '
        'hisG4
        '
        Me.hisG4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG4.Location = New System.Drawing.Point(243, 31)
        Me.hisG4.Name = "hisG4"
        Me.hisG4.Size = New System.Drawing.Size(21, 100)
        Me.hisG4.TabIndex = 20
        '
        'hisG5
        '
        Me.hisG5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG5.Location = New System.Drawing.Point(206, 31)
        Me.hisG5.Name = "hisG5"
        Me.hisG5.Size = New System.Drawing.Size(21, 100)
        Me.hisG5.TabIndex = 19
        '
        'hisG7
        '
        Me.hisG7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG7.Location = New System.Drawing.Point(132, 31)
        Me.hisG7.Name = "hisG7"
        Me.hisG7.Size = New System.Drawing.Size(21, 100)
        Me.hisG7.TabIndex = 7
        '
        'hisG8
        '
        Me.hisG8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG8.Location = New System.Drawing.Point(95, 31)
        Me.hisG8.Name = "hisG8"
        Me.hisG8.Size = New System.Drawing.Size(21, 100)
        Me.hisG8.TabIndex = 7
        '
        'hisG9
        '
        Me.hisG9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.hisG9.Location = New System.Drawing.Point(58, 31)
        Me.hisG9.Name = "hisG9"
        Me.hisG9.Size = New System.Drawing.Size(21, 100)
        Me.hisG9.TabIndex = 6
        '
        'hisP0
        '
        Me.hisP0.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP0.Location = New System.Drawing.Point(386, 11)
        Me.hisP0.Name = "hisP0"
        Me.hisP0.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP0.Size = New System.Drawing.Size(16, 19)
        Me.hisP0.TabIndex = 44
        Me.hisP0.Text = "0"
        Me.hisP0.Values.ExtraText = ""
        Me.hisP0.Values.Image = Nothing
        Me.hisP0.Values.Text = "0"
        '
        'hisP1
        '
        Me.hisP1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP1.Location = New System.Drawing.Point(350, 11)
        Me.hisP1.Name = "hisP1"
        Me.hisP1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP1.Size = New System.Drawing.Size(16, 19)
        Me.hisP1.TabIndex = 43
        Me.hisP1.Text = "0"
        Me.hisP1.Values.ExtraText = ""
        Me.hisP1.Values.Image = Nothing
        Me.hisP1.Values.Text = "0"
        '
        'hisP2
        '
        Me.hisP2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP2.Location = New System.Drawing.Point(313, 11)
        Me.hisP2.Name = "hisP2"
        Me.hisP2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP2.Size = New System.Drawing.Size(16, 19)
        Me.hisP2.TabIndex = 42
        Me.hisP2.Text = "0"
        Me.hisP2.Values.ExtraText = ""
        Me.hisP2.Values.Image = Nothing
        Me.hisP2.Values.Text = "0"
        '
        'hisP3
        '
        Me.hisP3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP3.Location = New System.Drawing.Point(276, 11)
        Me.hisP3.Name = "hisP3"
        Me.hisP3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP3.Size = New System.Drawing.Size(16, 19)
        Me.hisP3.TabIndex = 41
        Me.hisP3.Text = "0"
        Me.hisP3.Values.ExtraText = ""
        Me.hisP3.Values.Image = Nothing
        Me.hisP3.Values.Text = "0"
        '
        'hisP4
        '
        Me.hisP4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP4.Location = New System.Drawing.Point(238, 11)
        Me.hisP4.Name = "hisP4"
        Me.hisP4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP4.Size = New System.Drawing.Size(16, 19)
        Me.hisP4.TabIndex = 40
        Me.hisP4.Text = "0"
        Me.hisP4.Values.ExtraText = ""
        Me.hisP4.Values.Image = Nothing
        Me.hisP4.Values.Text = "0"
        '
        'hisP5
        '
        Me.hisP5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP5.Location = New System.Drawing.Point(202, 11)
        Me.hisP5.Name = "hisP5"
        Me.hisP5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP5.Size = New System.Drawing.Size(16, 19)
        Me.hisP5.TabIndex = 39
        Me.hisP5.Text = "0"
        Me.hisP5.Values.ExtraText = ""
        Me.hisP5.Values.Image = Nothing
        Me.hisP5.Values.Text = "0"
        '
        'hisP6
        '
        Me.hisP6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP6.Location = New System.Drawing.Point(165, 11)
        Me.hisP6.Name = "hisP6"
        Me.hisP6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP6.Size = New System.Drawing.Size(16, 19)
        Me.hisP6.TabIndex = 38
        Me.hisP6.Text = "0"
        Me.hisP6.Values.ExtraText = ""
        Me.hisP6.Values.Image = Nothing
        Me.hisP6.Values.Text = "0"
        '
        'hisP7
        '
        Me.hisP7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP7.Location = New System.Drawing.Point(127, 11)
        Me.hisP7.Name = "hisP7"
        Me.hisP7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP7.Size = New System.Drawing.Size(16, 19)
        Me.hisP7.TabIndex = 37
        Me.hisP7.Text = "0"
        Me.hisP7.Values.ExtraText = ""
        Me.hisP7.Values.Image = Nothing
        Me.hisP7.Values.Text = "0"
        '
        'hisP8
        '
        Me.hisP8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP8.Location = New System.Drawing.Point(91, 11)
        Me.hisP8.Name = "hisP8"
        Me.hisP8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP8.Size = New System.Drawing.Size(16, 19)
        Me.hisP8.TabIndex = 36
        Me.hisP8.Text = "0"
        Me.hisP8.Values.ExtraText = ""
        Me.hisP8.Values.Image = Nothing
        Me.hisP8.Values.Text = "0"
        '
        'hisP9
        '
        Me.hisP9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisP9.Location = New System.Drawing.Point(54, 11)
        Me.hisP9.Name = "hisP9"
        Me.hisP9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisP9.Size = New System.Drawing.Size(16, 19)
        Me.hisP9.TabIndex = 35
        Me.hisP9.Text = "0"
        Me.hisP9.Values.ExtraText = ""
        Me.hisP9.Values.Image = Nothing
        Me.hisP9.Values.Text = "0"
        '
        'hisD0
        '
        Me.hisD0.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD0.Location = New System.Drawing.Point(385, 133)
        Me.hisD0.Name = "hisD0"
        Me.hisD0.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD0.Size = New System.Drawing.Size(16, 19)
        Me.hisD0.TabIndex = 34
        Me.hisD0.Text = "0"
        Me.hisD0.Values.ExtraText = ""
        Me.hisD0.Values.Image = Nothing
        Me.hisD0.Values.Text = "0"
        '
        'hisD1
        '
        Me.hisD1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD1.Location = New System.Drawing.Point(349, 133)
        Me.hisD1.Name = "hisD1"
        Me.hisD1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD1.Size = New System.Drawing.Size(16, 19)
        Me.hisD1.TabIndex = 33
        Me.hisD1.Text = "0"
        Me.hisD1.Values.ExtraText = ""
        Me.hisD1.Values.Image = Nothing
        Me.hisD1.Values.Text = "0"
        '
        'hisD2
        '
        Me.hisD2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD2.Location = New System.Drawing.Point(312, 133)
        Me.hisD2.Name = "hisD2"
        Me.hisD2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD2.Size = New System.Drawing.Size(16, 19)
        Me.hisD2.TabIndex = 32
        Me.hisD2.Text = "0"
        Me.hisD2.Values.ExtraText = ""
        Me.hisD2.Values.Image = Nothing
        Me.hisD2.Values.Text = "0"
        '
        'hisD3
        '
        Me.hisD3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD3.Location = New System.Drawing.Point(274, 133)
        Me.hisD3.Name = "hisD3"
        Me.hisD3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD3.Size = New System.Drawing.Size(16, 19)
        Me.hisD3.TabIndex = 31
        Me.hisD3.Text = "0"
        Me.hisD3.Values.ExtraText = ""
        Me.hisD3.Values.Image = Nothing
        Me.hisD3.Values.Text = "0"
        '
        'hisD4
        '
        Me.hisD4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD4.Location = New System.Drawing.Point(238, 133)
        Me.hisD4.Name = "hisD4"
        Me.hisD4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD4.Size = New System.Drawing.Size(16, 19)
        Me.hisD4.TabIndex = 30
        Me.hisD4.Text = "0"
        Me.hisD4.Values.ExtraText = ""
        Me.hisD4.Values.Image = Nothing
        Me.hisD4.Values.Text = "0"
        '
        'hisD5
        '
        Me.hisD5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD5.Location = New System.Drawing.Point(200, 133)
        Me.hisD5.Name = "hisD5"
        Me.hisD5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD5.Size = New System.Drawing.Size(16, 19)
        Me.hisD5.TabIndex = 29
        Me.hisD5.Text = "0"
        Me.hisD5.Values.ExtraText = ""
        Me.hisD5.Values.Image = Nothing
        Me.hisD5.Values.Text = "0"
        '
        'hisD6
        '
        Me.hisD6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD6.Location = New System.Drawing.Point(164, 133)
        Me.hisD6.Name = "hisD6"
        Me.hisD6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD6.Size = New System.Drawing.Size(16, 19)
        Me.hisD6.TabIndex = 28
        Me.hisD6.Text = "0"
        Me.hisD6.Values.ExtraText = ""
        Me.hisD6.Values.Image = Nothing
        Me.hisD6.Values.Text = "0"
        '
        'hisD7
        '
        Me.hisD7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD7.Location = New System.Drawing.Point(126, 133)
        Me.hisD7.Name = "hisD7"
        Me.hisD7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD7.Size = New System.Drawing.Size(16, 19)
        Me.hisD7.TabIndex = 27
        Me.hisD7.Text = "0"
        Me.hisD7.Values.ExtraText = ""
        Me.hisD7.Values.Image = Nothing
        Me.hisD7.Values.Text = "0"
        '
        'hisD8
        '
        Me.hisD8.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD8.Location = New System.Drawing.Point(89, 133)
        Me.hisD8.Name = "hisD8"
        Me.hisD8.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD8.Size = New System.Drawing.Size(16, 19)
        Me.hisD8.TabIndex = 26
        Me.hisD8.Text = "0"
        Me.hisD8.Values.ExtraText = ""
        Me.hisD8.Values.Image = Nothing
        Me.hisD8.Values.Text = "0"
        '
        'hisD9
        '
        Me.hisD9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.hisD9.Location = New System.Drawing.Point(50, 133)
        Me.hisD9.Name = "hisD9"
        Me.hisD9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.hisD9.Size = New System.Drawing.Size(16, 19)
        Me.hisD9.TabIndex = 25
        Me.hisD9.Text = "0"
        Me.hisD9.Values.ExtraText = ""
        Me.hisD9.Values.Image = Nothing
        Me.hisD9.Values.Text = "0"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel5.Location = New System.Drawing.Point(13, 96)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel5.Size = New System.Drawing.Size(32, 19)
        Me.KryptonLabel5.TabIndex = 18
        Me.KryptonLabel5.Text = "25%"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "25%"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel3.Location = New System.Drawing.Point(13, 46)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel3.Size = New System.Drawing.Size(32, 19)
        Me.KryptonLabel3.TabIndex = 17
        Me.KryptonLabel3.Text = "75%"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "75%"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(44, 105)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(383, 1)
        Me.KryptonBorderEdge5.TabIndex = 14
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(44, 55)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(383, 1)
        Me.KryptonBorderEdge4.TabIndex = 16
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonBorderEdge3
        '
        Me.KryptonBorderEdge3.AutoSize = False
        Me.KryptonBorderEdge3.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonBorderEdge3.Location = New System.Drawing.Point(44, 80)
        Me.KryptonBorderEdge3.Name = "KryptonBorderEdge3"
        Me.KryptonBorderEdge3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge3.Size = New System.Drawing.Size(383, 1)
        Me.KryptonBorderEdge3.TabIndex = 15
        Me.KryptonBorderEdge3.Text = "KryptonBorderEdge3"
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(44, 131)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(383, 1)
        Me.KryptonBorderEdge2.TabIndex = 14
        Me.KryptonBorderEdge2.Text = "KryptonBorderEdge2"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlAlternate
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(44, 30)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(383, 1)
        Me.KryptonBorderEdge1.TabIndex = 13
        Me.KryptonBorderEdge1.Text = "KryptonBorderEdge1"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel4.Location = New System.Drawing.Point(19, 120)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel4.Size = New System.Drawing.Size(26, 19)
        Me.KryptonLabel4.TabIndex = 12
        Me.KryptonLabel4.Text = "0%"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "0%"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel2.Location = New System.Drawing.Point(13, 71)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel2.Size = New System.Drawing.Size(32, 19)
        Me.KryptonLabel2.TabIndex = 10
        Me.KryptonLabel2.Text = "50%"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "50%"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel19.Location = New System.Drawing.Point(7, 22)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel19.Size = New System.Drawing.Size(38, 19)
        Me.KryptonLabel19.TabIndex = 9
        Me.KryptonLabel19.Text = "100%"
        Me.KryptonLabel19.Values.ExtraText = ""
        Me.KryptonLabel19.Values.Image = Nothing
        Me.KryptonLabel19.Values.Text = "100%"
        '
        'KryptonCheckSet1
        '
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDr6)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDr5)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDr4)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDr3)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDr2)
        Me.KryptonCheckSet1.CheckButtons.Add(Me.btnDr1)
        Me.KryptonCheckSet1.CheckedButton = Me.btnDr1
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonCheckButton1)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel2.Location = New System.Drawing.Point(394, 7)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonPanel2.Size = New System.Drawing.Size(58, 66)
        Me.KryptonPanel2.TabIndex = 45
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(10, 20)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(38, 38)
        Me.KryptonCheckButton1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.All
        Me.KryptonCheckButton1.StateCommon.Border.Rounding = 4
        Me.KryptonCheckButton1.TabIndex = 7
        Me.KryptonCheckButton1.TabStop = False
        Me.KryptonCheckButton1.Values.ExtraText = ""
        Me.KryptonCheckButton1.Values.Image = CType(resources.GetObject("KryptonCheckButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonCheckButton1.Values.Text = ""
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel6.Location = New System.Drawing.Point(0, 1)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel6.Size = New System.Drawing.Size(59, 19)
        Me.KryptonLabel6.TabIndex = 6
        Me.KryptonLabel6.Text = "Nastavení"
        Me.KryptonLabel6.Values.ExtraText = ""
        Me.KryptonLabel6.Values.Image = Nothing
        Me.KryptonLabel6.Values.Text = "Nastavení"
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Controls.Add(Me.KryptonButton4)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel28)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel20)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel27)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel18)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel17)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel16)
        Me.KryptonPanel6.Controls.Add(Me.KryptonLabel15)
        Me.KryptonPanel6.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel6.Location = New System.Drawing.Point(8, 174)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel6.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonPanel6.Size = New System.Drawing.Size(430, 293)
        Me.KryptonPanel6.TabIndex = 51
        '
        'KryptonButton4
        '
        Me.KryptonButton4.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton4.Location = New System.Drawing.Point(11, 221)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonButton4.Size = New System.Drawing.Size(405, 63)
        Me.KryptonButton4.TabIndex = 53
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Text = "Aktivovat Gold! DriveSpace 3.0"
        Me.KryptonButton4.Values.ExtraText = ""
        Me.KryptonButton4.Values.Image = CType(resources.GetObject("KryptonButton4.Values.Image"), System.Drawing.Image)
        Me.KryptonButton4.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton4.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton4.Values.Text = "Aktivovat Gold! DriveSpace 3.0"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel28.Location = New System.Drawing.Point(278, 254)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel28.Size = New System.Drawing.Size(42, 19)
        Me.KryptonLabel28.TabIndex = 55
        Me.KryptonLabel28.Text = "Děkuji"
        Me.KryptonLabel28.Values.ExtraText = ""
        Me.KryptonLabel28.Values.Image = Nothing
        Me.KryptonLabel28.Values.Text = "Děkuji"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel20.Location = New System.Drawing.Point(33, 152)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel20.Size = New System.Drawing.Size(60, 19)
        Me.KryptonLabel20.TabIndex = 56
        Me.KryptonLabel20.Text = "Jan Novák"
        Me.KryptonLabel20.Values.ExtraText = ""
        Me.KryptonLabel20.Values.Image = Nothing
        Me.KryptonLabel20.Values.Text = "Jan Novák"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel27.Location = New System.Drawing.Point(113, 237)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel27.Size = New System.Drawing.Size(170, 19)
        Me.KryptonLabel27.TabIndex = 54
        Me.KryptonLabel27.Text = "Tento program máte aktivovaný"
        Me.KryptonLabel27.Values.ExtraText = ""
        Me.KryptonLabel27.Values.Image = Nothing
        Me.KryptonLabel27.Values.Text = "Tento program máte aktivovaný"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel18.Location = New System.Drawing.Point(41, 133)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel18.Size = New System.Drawing.Size(46, 25)
        Me.KryptonLabel18.TabIndex = 55
        Me.KryptonLabel18.Text = "Autor:"
        Me.KryptonLabel18.Values.ExtraText = ""
        Me.KryptonLabel18.Values.Image = Nothing
        Me.KryptonLabel18.Values.Text = "Autor:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel17.Location = New System.Drawing.Point(5, 105)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel17.Size = New System.Drawing.Size(113, 19)
        Me.KryptonLabel17.TabIndex = 54
        Me.KryptonLabel17.Text = "Gold! DriveSpace 3.0"
        Me.KryptonLabel17.Values.ExtraText = ""
        Me.KryptonLabel17.Values.Image = Nothing
        Me.KryptonLabel17.Values.Text = "Gold! DriveSpace 3.0"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel16.Location = New System.Drawing.Point(33, 86)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel16.Size = New System.Drawing.Size(62, 25)
        Me.KryptonLabel16.TabIndex = 53
        Me.KryptonLabel16.Text = "Program:"
        Me.KryptonLabel16.Values.ExtraText = ""
        Me.KryptonLabel16.Values.Image = Nothing
        Me.KryptonLabel16.Values.Text = "Program:"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel15.Location = New System.Drawing.Point(182, 6)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel15.Size = New System.Drawing.Size(71, 19)
        Me.KryptonLabel15.TabIndex = 52
        Me.KryptonLabel15.Text = "O Programu"
        Me.KryptonLabel15.Values.ExtraText = ""
        Me.KryptonLabel15.Values.Image = Nothing
        Me.KryptonLabel15.Values.Text = "O Programu"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(131, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(284, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel29)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel24)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel25)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel26)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel23)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel22)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel21)
        Me.KryptonPanel5.Controls.Add(Me.KryptonButton5)
        Me.KryptonPanel5.Controls.Add(Me.KryptonLabel14)
        Me.KryptonPanel5.Controls.Add(Me.KryptonTextBox6)
        Me.KryptonPanel5.Controls.Add(Me.KryptonTextBox5)
        Me.KryptonPanel5.Controls.Add(Me.KryptonTextBox4)
        Me.KryptonPanel5.Controls.Add(Me.KryptonTextBox3)
        Me.KryptonPanel5.Controls.Add(Me.KryptonTextBox2)
        Me.KryptonPanel5.Controls.Add(Me.KryptonTextBox1)
        Me.KryptonPanel5.Location = New System.Drawing.Point(8, 7)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel5.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonPanel5.Size = New System.Drawing.Size(428, 161)
        Me.KryptonPanel5.TabIndex = 50
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel29.Location = New System.Drawing.Point(6, 131)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel29.Size = New System.Drawing.Size(320, 19)
        Me.KryptonLabel29.TabIndex = 14
        Me.KryptonLabel29.Text = "Upozornění: Nezadávejte do více polí stejná písmena jednotek"
        Me.KryptonLabel29.Values.ExtraText = ""
        Me.KryptonLabel29.Values.Image = Nothing
        Me.KryptonLabel29.Values.Text = "Upozornění: Nezadávejte do více polí stejná písmena jednotek"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel24.Location = New System.Drawing.Point(261, 96)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel24.Size = New System.Drawing.Size(83, 19)
        Me.KryptonLabel24.TabIndex = 13
        Me.KryptonLabel24.Text = "Šestá jednotka"
        Me.KryptonLabel24.Values.ExtraText = ""
        Me.KryptonLabel24.Values.Image = Nothing
        Me.KryptonLabel24.Values.Text = "Šestá jednotka"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel25.Location = New System.Drawing.Point(261, 65)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel25.Size = New System.Drawing.Size(79, 19)
        Me.KryptonLabel25.TabIndex = 12
        Me.KryptonLabel25.Text = "Pátá jednotka"
        Me.KryptonLabel25.Values.ExtraText = ""
        Me.KryptonLabel25.Values.Image = Nothing
        Me.KryptonLabel25.Values.Text = "Pátá jednotka"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel26.Location = New System.Drawing.Point(261, 35)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel26.Size = New System.Drawing.Size(87, 19)
        Me.KryptonLabel26.TabIndex = 11
        Me.KryptonLabel26.Text = "Čtvrtá jednotka"
        Me.KryptonLabel26.Values.ExtraText = ""
        Me.KryptonLabel26.Values.Image = Nothing
        Me.KryptonLabel26.Values.Text = "Čtvrtá jednotka"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel23.Location = New System.Drawing.Point(111, 96)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel23.Size = New System.Drawing.Size(79, 19)
        Me.KryptonLabel23.TabIndex = 10
        Me.KryptonLabel23.Text = "Třetí jednotka"
        Me.KryptonLabel23.Values.ExtraText = ""
        Me.KryptonLabel23.Values.Image = Nothing
        Me.KryptonLabel23.Values.Text = "Třetí jednotka"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel22.Location = New System.Drawing.Point(111, 65)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel22.Size = New System.Drawing.Size(87, 19)
        Me.KryptonLabel22.TabIndex = 9
        Me.KryptonLabel22.Text = "Druhá jednotka"
        Me.KryptonLabel22.Values.ExtraText = ""
        Me.KryptonLabel22.Values.Image = Nothing
        Me.KryptonLabel22.Values.Text = "Druhá jednotka"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel21.Location = New System.Drawing.Point(111, 35)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel21.Size = New System.Drawing.Size(82, 19)
        Me.KryptonLabel21.TabIndex = 8
        Me.KryptonLabel21.Text = "První jednotka"
        Me.KryptonLabel21.Values.ExtraText = ""
        Me.KryptonLabel21.Values.Image = Nothing
        Me.KryptonLabel21.Values.Text = "První jednotka"
        '
        'KryptonButton5
        '
        Me.KryptonButton5.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton5.Location = New System.Drawing.Point(326, 129)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonButton5.Size = New System.Drawing.Size(94, 23)
        Me.KryptonButton5.TabIndex = 7
        Me.KryptonButton5.TabStop = False
        Me.KryptonButton5.Text = "Uložit"
        Me.KryptonButton5.Values.ExtraText = ""
        Me.KryptonButton5.Values.Image = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton5.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton5.Values.Text = "Uložit"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel14.Location = New System.Drawing.Point(88, 1)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel14.Size = New System.Drawing.Size(253, 19)
        Me.KryptonLabel14.TabIndex = 6
        Me.KryptonLabel14.Text = "Zadejte písmena jednotek, které chcete skenovat"
        Me.KryptonLabel14.Values.ExtraText = ""
        Me.KryptonLabel14.Values.Image = Nothing
        Me.KryptonLabel14.Values.Text = "Zadejte písmena jednotek, které chcete skenovat"
        '
        'KryptonTextBox6
        '
        Me.KryptonTextBox6.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Standalone
        Me.KryptonTextBox6.Location = New System.Drawing.Point(232, 95)
        Me.KryptonTextBox6.MaxLength = 1
        Me.KryptonTextBox6.Name = "KryptonTextBox6"
        Me.KryptonTextBox6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonTextBox6.Size = New System.Drawing.Size(26, 23)
        Me.KryptonTextBox6.TabIndex = 5
        Me.KryptonTextBox6.TabStop = False
        Me.KryptonTextBox6.Text = "A"
        Me.KryptonTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KryptonTextBox5
        '
        Me.KryptonTextBox5.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Standalone
        Me.KryptonTextBox5.Location = New System.Drawing.Point(232, 64)
        Me.KryptonTextBox5.MaxLength = 1
        Me.KryptonTextBox5.Name = "KryptonTextBox5"
        Me.KryptonTextBox5.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonTextBox5.Size = New System.Drawing.Size(26, 23)
        Me.KryptonTextBox5.TabIndex = 4
        Me.KryptonTextBox5.TabStop = False
        Me.KryptonTextBox5.Text = "A"
        Me.KryptonTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KryptonTextBox4
        '
        Me.KryptonTextBox4.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Standalone
        Me.KryptonTextBox4.Location = New System.Drawing.Point(232, 33)
        Me.KryptonTextBox4.MaxLength = 1
        Me.KryptonTextBox4.Name = "KryptonTextBox4"
        Me.KryptonTextBox4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonTextBox4.Size = New System.Drawing.Size(26, 23)
        Me.KryptonTextBox4.TabIndex = 3
        Me.KryptonTextBox4.TabStop = False
        Me.KryptonTextBox4.Text = "A"
        Me.KryptonTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KryptonTextBox3
        '
        Me.KryptonTextBox3.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Standalone
        Me.KryptonTextBox3.Location = New System.Drawing.Point(81, 95)
        Me.KryptonTextBox3.MaxLength = 1
        Me.KryptonTextBox3.Name = "KryptonTextBox3"
        Me.KryptonTextBox3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonTextBox3.Size = New System.Drawing.Size(26, 23)
        Me.KryptonTextBox3.TabIndex = 2
        Me.KryptonTextBox3.TabStop = False
        Me.KryptonTextBox3.Text = "A"
        Me.KryptonTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KryptonTextBox2
        '
        Me.KryptonTextBox2.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Standalone
        Me.KryptonTextBox2.Location = New System.Drawing.Point(81, 64)
        Me.KryptonTextBox2.MaxLength = 1
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonTextBox2.Size = New System.Drawing.Size(26, 23)
        Me.KryptonTextBox2.TabIndex = 1
        Me.KryptonTextBox2.TabStop = False
        Me.KryptonTextBox2.Text = "A"
        Me.KryptonTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KryptonTextBox1
        '
        Me.KryptonTextBox1.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Standalone
        Me.KryptonTextBox1.Location = New System.Drawing.Point(81, 33)
        Me.KryptonTextBox1.MaxLength = 1
        Me.KryptonTextBox1.Name = "KryptonTextBox1"
        Me.KryptonTextBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonTextBox1.Size = New System.Drawing.Size(26, 23)
        Me.KryptonTextBox1.TabIndex = 0
        Me.KryptonTextBox1.TabStop = False
        Me.KryptonTextBox1.Text = "A"
        Me.KryptonTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Controls.Add(Me.KryptonBorderEdge12)
        Me.KryptonPanel4.Controls.Add(Me.KryptonBorderEdge11)
        Me.KryptonPanel4.Controls.Add(Me.KryptonButton3)
        Me.KryptonPanel4.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel4.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPanel4.Location = New System.Drawing.Point(255, 7)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMain
        Me.KryptonPanel4.Size = New System.Drawing.Size(134, 66)
        Me.KryptonPanel4.TabIndex = 46
        '
        'KryptonBorderEdge12
        '
        Me.KryptonBorderEdge12.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge12.Location = New System.Drawing.Point(84, 20)
        Me.KryptonBorderEdge12.Name = "KryptonBorderEdge12"
        Me.KryptonBorderEdge12.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge12.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge12.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge12.TabIndex = 55
        Me.KryptonBorderEdge12.Text = "KryptonBorderEdge12"
        '
        'KryptonBorderEdge11
        '
        Me.KryptonBorderEdge11.BorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.FormMain
        Me.KryptonBorderEdge11.Location = New System.Drawing.Point(46, 20)
        Me.KryptonBorderEdge11.Name = "KryptonBorderEdge11"
        Me.KryptonBorderEdge11.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.KryptonBorderEdge11.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonBorderEdge11.Size = New System.Drawing.Size(1, 38)
        Me.KryptonBorderEdge11.TabIndex = 54
        Me.KryptonBorderEdge11.Text = "KryptonBorderEdge11"
        '
        'KryptonButton3
        '
        Me.KryptonButton3.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton3.Location = New System.Drawing.Point(85, 20)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonButton3.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomRight
        Me.KryptonButton3.StateCommon.Border.Rounding = 4
        Me.KryptonButton3.TabIndex = 49
        Me.KryptonButton3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton3, "Zaslat mail autorovi")
        Me.KryptonButton3.Values.ExtraText = ""
        Me.KryptonButton3.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonButton3.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton3.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton3.Values.Text = ""
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton2.Location = New System.Drawing.Point(47, 20)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonButton2.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottom
        Me.KryptonButton2.StateCommon.Border.Rounding = 4
        Me.KryptonButton2.TabIndex = 48
        Me.KryptonButton2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton2, "Přejít na web programu")
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = ""
        '
        'KryptonButton1
        '
        Me.KryptonButton1.ButtonStyle = ComponentFactory.Krypton.Toolkit.ButtonStyle.Standalone
        Me.KryptonButton1.Location = New System.Drawing.Point(9, 20)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonButton1.Size = New System.Drawing.Size(38, 38)
        Me.KryptonButton1.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.TopBottomLeft
        Me.KryptonButton1.StateCommon.Border.Rounding = 4
        Me.KryptonButton1.TabIndex = 47
        Me.KryptonButton1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonButton1, "Kontrola aktualizací")
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = CType(resources.GetObject("KryptonButton1.Values.Image"), System.Drawing.Image)
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.Text = ""
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonLabel7.Location = New System.Drawing.Point(24, 1)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonLabel7.Size = New System.Drawing.Size(87, 19)
        Me.KryptonLabel7.TabIndex = 6
        Me.KryptonLabel7.Text = "Program online"
        Me.KryptonLabel7.Values.ExtraText = ""
        Me.KryptonLabel7.Values.Image = Nothing
        Me.KryptonLabel7.Values.Text = "Program online"
        '
        'KryptonHeaderGroup4
        '
        Me.KryptonHeaderGroup4.CollapseTarget = ComponentFactory.Krypton.Toolkit.HeaderGroupCollapsedTarget.CollapsedToPrimary
        Me.KryptonHeaderGroup4.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.KryptonHeaderGroup4.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonHeaderGroup4.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Primary
        Me.KryptonHeaderGroup4.HeaderStyleSecondary = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeaderGroup4.HeaderVisibleSecondary = False
        Me.KryptonHeaderGroup4.Location = New System.Drawing.Point(5, 79)
        Me.KryptonHeaderGroup4.Name = "KryptonHeaderGroup4"
        Me.KryptonHeaderGroup4.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        '
        'KryptonHeaderGroup4.Panel
        '
        Me.KryptonHeaderGroup4.Panel.Controls.Add(Me.KryptonPanel6)
        Me.KryptonHeaderGroup4.Panel.Controls.Add(Me.KryptonPanel5)
        Me.KryptonHeaderGroup4.Size = New System.Drawing.Size(448, 505)
        Me.KryptonHeaderGroup4.TabIndex = 52
        Me.KryptonHeaderGroup4.Text = "Další možnosti"
        Me.KryptonHeaderGroup4.ValuesPrimary.Description = ""
        Me.KryptonHeaderGroup4.ValuesPrimary.Heading = "Další možnosti"
        Me.KryptonHeaderGroup4.ValuesPrimary.Image = Nothing
        Me.KryptonHeaderGroup4.ValuesSecondary.Description = ""
        Me.KryptonHeaderGroup4.ValuesSecondary.Heading = "Description"
        Me.KryptonHeaderGroup4.ValuesSecondary.Image = Nothing
        Me.KryptonHeaderGroup4.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(457, 589)
        Me.Controls.Add(Me.KryptonHeaderGroup4)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel4)
        Me.Controls.Add(Me.KryptonHeaderGroup3)
        Me.Controls.Add(Me.KryptonHeaderGroup2)
        Me.Controls.Add(Me.KryptonHeaderGroup1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(465, 623)
        Me.MinimumSize = New System.Drawing.Size(465, 623)
        Me.Name = "Form1"
        Me.Text = "Gold! DriveSpace 3.0"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonHeaderGroup1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup1.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.rp06img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rp05img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rp04img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rp03img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rp02img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rp01img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonHeaderGroup2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup2.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup3.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.KryptonPanel6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.KryptonHeaderGroup4.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup4.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
