' Stand-in for the DevComponents control suite: its buttons, labels, panels and menu bar,
' written on System.Windows.Forms from what the program's forms call.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    ''' <summary>Keys added here are the shortcuts of a button or menu item.</summary>
    Public Class ShortcutsCollection
        Inherits Collection(Of eShortcut)

        Private ReadOnly added As Action(Of eShortcut)

        Public Sub New(Optional added As Action(Of eShortcut) = Nothing)
            Me.added = added
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As eShortcut)
            MyBase.InsertItem(index, item)
            If added IsNot Nothing Then added(item)
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button

        ''' <summary>
        ''' ColorTable, HotTrackingStyle, Style and the Symbol properties are only stored and never
        ''' read in this stub, so the button paints as a plain WinForms Button, while DotNetBar's
        ''' ButtonX draws its colours and symbol from them.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property SymbolSize As Single
        ''' <summary>Keys that click this button on its form (OfficeForm looks them up).</summary>
        Public ReadOnly Property Shortcuts As New ShortcutsCollection

        ''' <summary>The suite lets the button pulse to draw the eye; the stand-in has no animation.</summary>
        Public Sub Pulse()
        End Sub
    End Class

    ''' <summary>A label that shows its text markup as plain text.</summary>
    Public Class LabelX
        Inherits Control

        ''' <summary>
        ''' BackgroundStyle is kept but never painted in this stub, whereas DotNetBar's LabelX draws
        ''' its background and border from it.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextAlignment As StringAlignment = StringAlignment.Near
        Public Property TextLineAlignment As StringAlignment = StringAlignment.Center
        Public Property WordWrap As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, Text, Font, ForeColor, ClientRectangle, TextAlignment, TextLineAlignment, WordWrap)
        End Sub
    End Class

    ''' <summary>A panel that shows its text in the middle.</summary>
    Public Class PanelEx
        Inherits Panel

        ''' <summary>
        ''' CanvasColor, ColorSchemeStyle and DisabledBackColor are only stored, and the panel keeps
        ''' the WinForms look with a fixed single border, while DotNetBar's PanelEx paints itself
        ''' from its style and colour scheme.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Draw(e.Graphics, Text, Font, ForeColor, ClientRectangle, Style.Alignment, StringAlignment.Center)
        End Sub
    End Class

    ''' <summary>A panel with a title bar; it stays expanded.</summary>
    Public Class ExpandablePanel
        Inherits PanelEx

        Private title As String
        Public Property HideControlsWhenCollapsed As Boolean
        Public ReadOnly Property TitleStyle As New ElementStyle

        Public Property TitleText As String
            Get
                Return title
            End Get
            Set(value As String)
                title = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim bar As New Rectangle(0, 0, ClientSize.Width, 26)
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, bar)
            Draw(e.Graphics, title, Font, SystemColors.ActiveCaptionText, bar, TitleStyle.Alignment, StringAlignment.Center)
        End Sub
    End Class

    ''' <summary>The menu bar.</summary>
    Public Class Bar
        Inherits MenuStrip
        Implements ISupportInitialize

        Public Property AntiAlias As Boolean
        Public Property IsMaximized As Boolean
        Public Property MenuBar As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public MustInherit Class BaseItem
        Inherits ToolStripMenuItem
    End Class

    ''' <summary>A menu item: text markup shows as plain text, "&amp;" marks the access key.</summary>
    Public Class ButtonItem
        Inherits BaseItem

        Public Property AutoCheckOnClick As Boolean
        Public Property OptionGroup As String = ""
        Public Property BeginGroup As Boolean
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        ''' <summary>
        ''' Each added key overwrites ShortcutKeys, so when several keys are added only the last one
        ''' triggers the item in this stub, although the collection still holds them all;
        ''' DotNetBar's ButtonItem responds to each key in its Shortcuts.
        ''' </summary>
        Public ReadOnly Property Shortcuts As New ShortcutsCollection(Sub(key) ShortcutKeys = CType(key, Keys))

        Public ReadOnly Property SubItems As ToolStripItemCollection
            Get
                Return DropDownItems
            End Get
        End Property

        Public Property AlternateShortCutText As String
            Get
                Return ShortcutKeyDisplayString
            End Get
            Set(value As String)
                ShortcutKeyDisplayString = value
            End Set
        End Property

        Public Property ItemAlignment As eItemAlignment
            Get
                Return CType(Alignment, eItemAlignment)
            End Get
            Set(value As eItemAlignment)
                Alignment = CType(value, ToolStripItemAlignment)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = Plain(value)
            End Set
        End Property

        ''' <summary>With AutoCheckOnClick, checks the item before the Click handlers run.</summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            If AutoCheckOnClick Then Checked = OptionGroup <> "" OrElse Not Checked
            MyBase.OnClick(e)
        End Sub

        ''' <summary>A checked item unchecks the other items of its OptionGroup.</summary>
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso OptionGroup <> "" AndAlso Owner IsNot Nothing Then
                For Each other In Owner.Items.OfType(Of ButtonItem)()
                    If other IsNot Me AndAlso other.OptionGroup = OptionGroup Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    ''' <summary>A check box; with the RadioButton style, checking it unchecks the others of its parent.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property CheckSignSize As Size
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other In Parent.Controls.OfType(Of CheckBoxX)()
                    If other IsNot Me AndAlso other.CheckBoxStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A combo box that draws its items' text; setting Text to "" clears the choice.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If value = "" Then SelectedIndex = -1
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class ReflectionLabel
        Inherits LabelX
    End Class

    Public Class ReflectionImage
        Inherits PictureBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub
    End Class

    ''' <summary>A horizontal line through the middle of the control.</summary>
    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height \ 2, Width, Height \ 2)
        End Sub
    End Class

    ''' <summary>Five stars: a click on one sets RatingValue, then raises Click.</summary>
    Public Class RatingStar
        Inherits Control

        Private Const StarSize = 16
        Private rating As Integer
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TextColor As Color

        Public Sub New()
            SetStyle(ControlStyles.StandardClick, False)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property RatingValue As Integer
            Get
                Return rating
            End Get
            Set(value As Integer)
                rating = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim star = e.X \ StarSize + 1
            If e.Button <> MouseButtons.Left OrElse star > 5 Then Return
            RatingValue = star
            OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim top = (Height - StarSize) \ 2
            For i = 0 To 4
                Dim points(9) As PointF
                For j = 0 To 9
                    Dim radius = If(j Mod 2 = 0, StarSize / 2, StarSize / 5)
                    Dim angle = Math.PI * (j / 5 - 0.5)
                    points(j) = New PointF(CSng(i * StarSize + StarSize / 2 + radius * Math.Cos(angle)), CSng(top + StarSize / 2 + radius * Math.Sin(angle)))
                Next
                If i < rating Then e.Graphics.FillPolygon(Brushes.Gold, points)
                e.Graphics.DrawPolygon(Pens.DarkGoldenrod, points)
            Next
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(5 * StarSize + 4, 0, Width, Height),
                If(TextColor.IsEmpty, ForeColor, TextColor), TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Shadows Property Style As eDotNetBarStyle
    End Class

    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        ''' <summary>
        ''' PreventEnterBeep is only stored: unlike DotNetBar's TextBoxX, this stub does nothing to
        ''' stop the beep when Enter is pressed.
        ''' </summary>
        Public Property PreventEnterBeep As Boolean
    End Class
End Namespace
