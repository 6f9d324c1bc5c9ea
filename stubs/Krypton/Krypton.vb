' Stands in for the Krypton Toolkit, which no registry here serves: only the members that mainForm
' calls, built on the plain Windows Forms controls. The palette styles are kept but not drawn.

Public Enum LabelStyle
    ''' <summary>
    ''' Each of these enums holds only the one value the designer sets, while Krypton's own style
    ''' enums offer many styles to choose from.
    ''' </summary>
    NormalControl
End Enum

Public Enum HeaderStyle
    Primary
End Enum

Public Enum PaletteBackStyle
    Standard
End Enum

Public Enum PaletteBorderStyle
    Standard
End Enum

Public Enum PaletteMode
    Standard
End Enum

Public Enum ButtonStyle
    Standard
End Enum

''' <summary>The text of a control, as the designer reaches it through Values.</summary>
Public Class ContentValues
    Private ReadOnly owner As Control
    Public Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub
    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(ByVal value As String)
            owner.Text = value
        End Set
    End Property
End Class

Public Class HeaderValues
    Public Property Heading As String = ""
    Public Property Image As Image
End Class

Public Class KryptonForm
    Inherits Form
    ''' <summary>
    ''' TextExtra is only stored here and is never shown, whereas a Krypton form draws it in its
    ''' caption next to the form's text.
    ''' </summary>
    Public Property TextExtra As String
End Class

Public Class KryptonManager
    Inherits Component
    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize
    Public Property PanelBackStyle As PaletteBackStyle
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A primary heading on top, a secondary one at the foot, and the Panel between them.</summary>
Public Class KryptonHeaderGroup
    Inherits Control
    Implements ISupportInitialize
    Private Const HeaderHeight As Integer = 22
    Private visibleSecondary As Boolean = True
    Private scaling As Boolean
    Public ReadOnly Property Panel As New KryptonPanel
    Public ReadOnly Property ValuesPrimary As New HeaderValues
    Public ReadOnly Property ValuesSecondary As New HeaderValues
    Public Property GroupBackStyle As PaletteBackStyle
    Public Property HeaderStyleSecondary As HeaderStyle
    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        Controls.Add(Panel)
    End Sub
    Public Property HeaderVisibleSecondary As Boolean
        Get
            Return visibleSecondary
        End Get
        Set(ByVal value As Boolean)
            visibleSecondary = value
            PlacePanel()
        End Set
    End Property
    Private ReadOnly Property SecondaryHeight As Integer
        Get
            Return If(visibleSecondary, HeaderHeight, 0)
        End Get
    End Property
    ' The Panel takes its size at once, so that the children anchored to its bottom or right keep their place.
    ' While the form scales the group, the Panel scales itself and is placed again by the layout that follows.
    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
        MyBase.OnSizeChanged(e)
        If Not scaling Then PlacePanel()
    End Sub
    Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
        scaling = True
        MyBase.ScaleControl(factor, specified)
        scaling = False
    End Sub
    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        PlacePanel()
        MyBase.OnLayout(e)
    End Sub
    Private Sub PlacePanel()
        Panel.SetBounds(1, HeaderHeight + 1, Math.Max(0, Width - 2), Math.Max(0, Height - HeaderHeight - SecondaryHeight - 2))
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        DrawHeader(e.Graphics, ValuesPrimary, 1)
        If visibleSecondary Then DrawHeader(e.Graphics, ValuesSecondary, Height - HeaderHeight - 1)
    End Sub
    Private Sub DrawHeader(ByVal g As Graphics, ByVal values As HeaderValues, ByVal top As Integer)
        g.FillRectangle(SystemBrushes.ControlLight, 1, top, Width - 2, HeaderHeight)
        Dim left As Integer = 4
        If values.Image IsNot Nothing Then
            g.DrawImage(values.Image, left, top + (HeaderHeight - 16) \ 2, 16, 16)
            left += 20
        End If
        TextRenderer.DrawText(g, values.Heading, Font, New Rectangle(left, top, Width - left, HeaderHeight), ForeColor, TextFormatFlags.VerticalCenter)
    End Sub
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonLabel
    Inherits Label
    Public ReadOnly Property Values As ContentValues
    Public Property LabelStyle As LabelStyle
    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonCheckBox
    Inherits CheckBox
    Public ReadOnly Property Values As ContentValues
    Public Property LabelStyle As LabelStyle
    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonButton
    Inherits Button
    Public ReadOnly Property Values As ContentValues
    Public Sub New()
        Values = New ContentValues(Me)
    End Sub
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel
    Public ReadOnly Property Values As ContentValues
    Public Sub New()
        Values = New ContentValues(Me)
        AutoSize = True
    End Sub
End Class

Public Class KryptonTextBox
    Inherits TextBox
End Class

Public Class KryptonComboBox
    Inherits ComboBox
    Implements ISupportInitialize
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonListBox
    Inherits ListBox
    Public Property BackStyle As PaletteBackStyle
    Public Shadows Property BorderStyle As PaletteBorderStyle
    Public Property PaletteMode As PaletteMode
    Public Property ItemStyle As ButtonStyle
End Class
