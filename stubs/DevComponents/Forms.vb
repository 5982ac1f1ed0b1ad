' Stand-in for the DevComponents control suite: its forms, styles, message box, toast and tips,
' written on System.Windows.Forms from what the program's forms call.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar
    Friend Module Markup
        ''' <summary>The text as it is shown: without its markup tags, with br as a line break.</summary>
        Function Plain(text As String) As String
            Return Regex.Replace(Regex.Replace(If(text, ""), "<br\s*/?>", vbLf), "<[^>]*>", "")
        End Function

        ''' <summary>Draws the text without its markup into the area.</summary>
        Sub Draw(g As Graphics, text As String, font As Font, color As Color, area As RectangleF, alignment As StringAlignment, lineAlignment As StringAlignment, Optional wrap As Boolean = True)
            Using format As New StringFormat With {.Alignment = alignment, .LineAlignment = lineAlignment}, brush As New SolidBrush(color)
                If Not wrap Then format.FormatFlags = StringFormatFlags.NoWrap
                g.DrawString(Plain(text), font, brush, area, format)
            End Using
        End Sub
    End Module

    ''' <summary>Looks that the designer sets; the stand-in keeps them.</summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property Alignment As StringAlignment
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
        Public ReadOnly Property BackColor1 As New ElementColor
        Public ReadOnly Property BackColor2 As New ElementColor
        Public ReadOnly Property BorderColor As New ElementColor
        Public ReadOnly Property ForeColor As New ElementColor
    End Class

    Public Class ElementColor
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    Public Class OfficeForm
        Inherits Form

        ''' <summary>
        ''' EnableGlass is only stored, and the form keeps the standard window frame, while
        ''' DotNetBar's OfficeForm uses it to draw a glass frame.
        ''' </summary>
        Public Property EnableGlass As Boolean

        ''' <summary>The window's title.</summary>
        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Protected Overrides Sub OnLoad(e As EventArgs)
            StyleManager.Apply(Me)
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>A key in a ButtonX's Shortcuts clicks that button.</summary>
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Dim button = FindShortcut(Me, CType(keyData, eShortcut))
            If button Is Nothing Then Return MyBase.ProcessCmdKey(msg, keyData)
            button.PerformClick()
            Return True
        End Function

        Private Shared Function FindShortcut(parent As Control, key As eShortcut) As ButtonX
            For Each child As Control In parent.Controls
                Dim button = TryCast(child, ButtonX)
                If button Is Nothing OrElse Not button.Shortcuts.Contains(key) Then button = FindShortcut(child, key)
                If button IsNot Nothing Then Return button
            Next
            Return Nothing
        End Function
    End Class

    Public Class Office2007Form
        Inherits OfficeForm
    End Class

    ''' <summary>Colours the open forms, and those opened later, in the chosen style.</summary>
    Public Class StyleManager
        Inherits Component

        ' One colour per style, in the order of eStyle.
        Private Shared ReadOnly Colors As Color() = {
            Color.FromArgb(191, 219, 255), Color.FromArgb(208, 212, 221), Color.FromArgb(83, 83, 83),
            Color.FromArgb(200, 222, 240), Color.FromArgb(233, 237, 241), Color.FromArgb(207, 221, 238),
            Color.FromArgb(70, 70, 70), Color.FromArgb(223, 233, 245), Color.FromArgb(156, 170, 193),
            Color.White, Color.FromArgb(239, 239, 242), Color.FromArgb(45, 45, 48),
            Color.FromArgb(244, 244, 244), Color.FromArgb(225, 225, 225)}
        Private Shared current As Color = Color.Empty
        Private style As eStyle

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' MetroColorParameters is only stored and has no effect in this stub, while DotNetBar's
        ''' StyleManager builds its Metro colours from it.
        ''' </summary>
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Property ManagerStyle As eStyle
            Get
                Return style
            End Get
            Set(value As eStyle)
                style = value
                current = Colors(value)
                For Each form As Form In Application.OpenForms
                    Apply(form)
                Next
            End Set
        End Property

        Friend Shared Sub Apply(form As Form)
            If current.IsEmpty Then Return
            ' Only the form's BackColor and ForeColor are set in this stub, while DotNetBar's
            ' StyleManager repaints the suite's controls in the chosen style.
            form.BackColor = current
            form.ForeColor = If(current.GetBrightness() < 0.4, Color.White, Color.Black)
        End Sub
    End Class

    Public NotInheritable Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean

        ''' <summary>A modal message box; OK and YesNo give their buttons, others an OK button.</summary>
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Using box As New Form With {.Text = caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False,
                    .MaximizeBox = False, .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterScreen}
                Dim picture As New PictureBox With {.Location = New Point(12, 12), .Size = New Size(32, 32)}
                If icon <> MessageBoxIcon.None Then
                    picture.Image = {SystemIcons.Hand, SystemIcons.Question, SystemIcons.Exclamation, SystemIcons.Asterisk}(icon \ 16 - 1).ToBitmap()
                End If
                Dim size = TextRenderer.MeasureText(text, box.Font, New Size(400, 0), TextFormatFlags.WordBreak)
                Dim message As New Label With {.Text = text, .Location = New Point(56, 12), .Size = size + New Size(4, 4)}
                box.Controls.AddRange({picture, message})
                Dim results = If(buttons = MessageBoxButtons.YesNo, {DialogResult.Yes, DialogResult.No}, {DialogResult.OK})
                Dim top = Math.Max(56, message.Height + 24)
                box.ClientSize = New Size(Math.Max(message.Right + 12, results.Length * 86 + 12), top + 37)
                For i = 0 To results.Length - 1
                    Dim button As New Button With {.DialogResult = results(i), .Size = New Size(75, 25),
                        .Text = If(results(i) = DialogResult.Yes, "&Ja", If(results(i) = DialogResult.No, "&Nein", "OK")),
                        .Location = New Point(box.ClientSize.Width - (results.Length - i) * 86, top)}
                    box.Controls.Add(button)
                    If i = 0 Then box.AcceptButton = button
                Next
                Return box.ShowDialog()
            End Using
        End Function
    End Class

    Public NotInheritable Class ToastNotification
        Public Shared Property DefaultToastGlowColor As eToastGlowColor

        ''' <summary>Shows the text over the parent, at the top centre, for three seconds.</summary>
        Public Shared Sub Show(parent As Control, message As String, position As eToastPosition)
            ' The position argument is ignored: the toast always appears centred 30 pixels below
            ' the parent's top, whichever eToastPosition is given, whereas DotNetBar places it by
            ' that value.
            Dim toast As New Label With {.Text = message, .AutoSize = True, .Padding = New Padding(10),
                .BackColor = Color.FromName(DefaultToastGlowColor.ToString()), .ForeColor = Color.White}
            parent.Controls.Add(toast)
            toast.Location = New Point((parent.ClientSize.Width - toast.PreferredSize.Width) \ 2, 30)
            toast.BringToFront()
            Dim timer As New Timer With {.Interval = 3000, .Enabled = True}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       toast.Dispose()
                                   End Sub
        End Sub
    End Class

    ''' <summary>Caption and text as a balloon tooltip of a control.</summary>
    Public Class BalloonTip
        Inherits ToolTip

        Private ReadOnly captions As New Dictionary(Of Control, String)

        Public Sub New()
            IsBalloon = True
        End Sub

        ''' <summary>
        ''' ShowCloseButton is only stored: the balloon never shows a close button in this stub,
        ''' unlike DotNetBar's BalloonTip.
        ''' </summary>
        Public Property ShowCloseButton As Boolean

        Public Sub SetBalloonCaption(control As Control, caption As String)
            captions(control) = caption
        End Sub

        Public Sub SetBalloonText(control As Control, text As String)
            SetToolTip(control, text)
        End Sub

        Private Sub ShowCaption(sender As Object, e As PopupEventArgs) Handles Me.Popup
            ToolTipTitle = If(captions.ContainsKey(e.AssociatedControl), captions(e.AssociatedControl), "")
        End Sub
    End Class

    Public Class SuperTooltip
        Inherits Component

        Public Property DefaultTooltipSettings As SuperTooltipInfo
        Public Property LicenseKey As String
    End Class

    ''' <summary>Tooltip settings; no control of the program is given one.</summary>
    Public Class SuperTooltipInfo
        ''' <summary>
        ''' All arguments are ignored in this stub, while DotNetBar's SuperTooltipInfo keeps them as
        ''' the tooltip's header, body, footer, images and colour.
        ''' </summary>
        Public Sub New(headerText As String, footerText As String, bodyText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
        End Sub
    End Class
End Namespace
