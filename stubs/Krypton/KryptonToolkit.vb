' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which no package registry
' here serves. Each control is the Windows Forms control that does the same job, with only the
' members that the program's forms use; styles and palette settings are kept but not drawn.

Public Class KryptonForm
    Inherits Form
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ComponentModel.ISupportInitialize

    Public Property PanelBackStyle As PaletteBackStyle
    Public Property PaletteMode As PaletteMode

    Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonLabel
    Inherits Label

    Public Sub New()
        AutoSize = True
        Values = New LabelValues(Me)
    End Sub

    Public ReadOnly Property Values As LabelValues
    Public Property LabelStyle As LabelStyle
    Public Property PaletteMode As PaletteMode
End Class

Public Class KryptonButton
    Inherits Button

    Public Sub New()
        Values = New ButtonValues(Me)
    End Sub

    Public ReadOnly Property Values As ButtonValues
    Public ReadOnly Property StateCommon As New PaletteStateCommon
    Public Property ButtonStyle As ButtonStyle
    Public Property PaletteMode As PaletteMode
End Class

''' <summary>
''' A click flips Checked before Click is raised. A button in a KryptonCheckSet is checked by its
''' set instead, so clicking the checked one leaves it checked.
''' </summary>
Public Class KryptonCheckButton
    Inherits KryptonButton

    Private isChecked As Boolean
    Friend CheckSet As KryptonCheckSet

    Public Property Checked As Boolean
        Get
            Return isChecked
        End Get
        Set(value As Boolean)
            isChecked = value
            BackColor = If(value, SystemColors.ControlDark, SystemColors.Control)
        End Set
    End Property

    Protected Overrides Sub OnClick(e As EventArgs)
        If CheckSet Is Nothing Then
            Checked = Not Checked
        Else
            CheckSet.CheckedButton = Me
        End If
        MyBase.OnClick(e)
    End Sub
End Class

''' <summary>Keeps exactly one of its buttons checked.</summary>
Public Class KryptonCheckSet
    Inherits ComponentModel.Component

    Public Sub New(container As ComponentModel.IContainer)
        container.Add(Me)
        CheckButtons = New CheckButtonCollection(Me)
    End Sub

    Public ReadOnly Property CheckButtons As CheckButtonCollection

    Public Property CheckedButton As KryptonCheckButton
        Get
            Return CheckButtons.FirstOrDefault(Function(button) button.Checked)
        End Get
        Set(value As KryptonCheckButton)
            For Each button In CheckButtons
                button.Checked = button Is value
            Next
        End Set
    End Property

    Public Class CheckButtonCollection
        Inherits ObjectModel.Collection(Of KryptonCheckButton)

        Private ReadOnly owner As KryptonCheckSet

        Friend Sub New(owner As KryptonCheckSet)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As KryptonCheckButton)
            item.CheckSet = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class
End Class

''' <summary>A container whose children go in Panel, under a header showing ValuesPrimary.Heading.</summary>
Public Class KryptonHeaderGroup
    Inherits Control
    Implements ComponentModel.ISupportInitialize

    Private ReadOnly primaryHeader As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleLeft,
        .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
    Private ReadOnly secondaryHeader As New Label With {.Dock = DockStyle.Bottom, .Height = 20}

    Public Sub New()
        Panel = New KryptonPanel With {.Dock = DockStyle.Fill}
        ValuesPrimary = New HeaderValues(primaryHeader)
        ValuesSecondary = New HeaderValues(secondaryHeader)
        Controls.Add(Panel)
        Controls.Add(primaryHeader)
        Controls.Add(secondaryHeader)
    End Sub

    Public ReadOnly Property Panel As KryptonPanel
    Public ReadOnly Property ValuesPrimary As HeaderValues
    Public ReadOnly Property ValuesSecondary As HeaderValues
    Public Property HeaderStylePrimary As HeaderStyle
    Public Property HeaderStyleSecondary As HeaderStyle
    Public Property GroupBorderStyle As PaletteBorderStyle
    Public Property GroupBackStyle As PaletteBackStyle
    Public Property CollapseTarget As HeaderGroupCollapsedTarget
    Public Property PaletteMode As PaletteMode

    Public Property HeaderVisibleSecondary As Boolean
        Get
            Return secondaryHeader.Visible
        End Get
        Set(value As Boolean)
            secondaryHeader.Visible = value
        End Set
    End Property

    Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A thin line.</summary>
Public Class KryptonBorderEdge
    Inherits Control

    Public Sub New()
        BackColor = SystemColors.ControlDark
    End Sub

    ''' <summary>
    ''' Orientation is stored but ignored, and the line's shape comes only from Size. In Krypton,
    ''' the edge draws horizontally or vertically as set.
    ''' </summary>
    Public Property Orientation As Orientation
    Public Property BorderStyle As PaletteBorderStyle
    Public Property PaletteMode As PaletteMode
End Class

Public Class KryptonTextBox
    Inherits TextBox

    Public Property InputControlStyle As InputControlStyle
    Public Property PaletteMode As PaletteMode
End Class

''' <summary>Text and image of a label or button; Text and Image are the owner control's own.</summary>
Public Class LabelValues
    Private ReadOnly owner As Object

    Friend Sub New(owner As Object)
        Me.owner = owner
    End Sub

    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(value As String)
            owner.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Stored only. Krypton shows ExtraText beside the label or button text, but this stub never
    ''' displays it.
    ''' </summary>
    Public Property ExtraText As String

    Public Property Image As Image
        Get
            Return owner.Image
        End Get
        Set(value As Image)
            owner.Image = value
        End Set
    End Property
End Class

Public Class ButtonValues
    Inherits LabelValues

    Friend Sub New(owner As Button)
        MyBase.New(owner)
    End Sub

    ''' <summary>
    ''' The checked-state images are kept but never shown. A checked button in this stub only
    ''' changes its BackColor, unlike Krypton, which swaps in these images.
    ''' </summary>
    Public ReadOnly Property ImageStates As New ButtonImageStates
End Class

Public Class ButtonImageStates
    Public Property ImageCheckedNormal As Image
    Public Property ImageCheckedPressed As Image
    Public Property ImageCheckedTracking As Image
End Class

''' <summary>Heading and Image are the header label's own.</summary>
Public Class HeaderValues
    Private ReadOnly header As Label

    Friend Sub New(header As Label)
        Me.header = header
    End Sub

    Public Property Heading As String
        Get
            Return header.Text
        End Get
        Set(value As String)
            header.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Stored only. Krypton draws the description in the header next to Heading, but this stub does
    ''' not show it.
    ''' </summary>
    Public Property Description As String

    Public Property Image As Image
        Get
            Return header.Image
        End Get
        Set(value As Image)
            header.Image = value
        End Set
    End Property
End Class

Public Class PaletteStateCommon
    Public ReadOnly Property Border As New PaletteBorder
End Class

Public Class PaletteBorder
    Public Property DrawBorders As PaletteDrawBorders
    Public Property Rounding As Integer
End Class

Public Enum ButtonStyle
    Standalone
End Enum

Public Enum HeaderGroupCollapsedTarget
    CollapsedToPrimary
End Enum

Public Enum HeaderStyle
    Primary
    Secondary
End Enum

Public Enum InputControlStyle
    Standalone
End Enum

Public Enum LabelStyle
    NormalControl
    BoldControl
    BoldPanel
End Enum

Public Enum PaletteBackStyle
    ControlClient
    FormMain
End Enum

Public Enum PaletteBorderStyle
    ControlClient
    ControlAlternate
    FormMain
End Enum

Public Enum PaletteDrawBorders
    All
    TopBottom
    TopBottomLeft
    TopBottomRight
End Enum

Public Enum PaletteMode
    [Global]
    Inherit
End Enum
