' Stand-in for the DevComponents control suite: its input editors and validators, written on
' System.Windows.Forms from what the program's forms call.
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors
    Public Class ComboItem
        Public Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class InputButtonSettings
        Public Property Shortcut As eShortcut
    End Class

    ''' <summary>A number field: Text is what it shows, the value in DisplayFormat.</summary>
    Public Class DoubleInput
        Inherits NumericUpDown

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public Property DisplayFormat As String = ""

        Public Property MinValue As Double
            Get
                Return Minimum
            End Get
            Set(value As Double)
                Minimum = CDec(value)
            End Set
        End Property

        Public Property MaxValue As Double
            Get
                Return Maximum
            End Get
            Set(value As Double)
                Maximum = CDec(value)
            End Set
        End Property

        ' Kept only: Mono draws a right-aligned number under the up-down buttons, out of sight.
        Public Property InputHorizontalAlignment As eHorizontalAlignment

        Public Property ShowUpDown As Boolean
            Get
                Return Controls.OfType(Of Control).Any(Function(c) Not TypeOf c Is TextBox AndAlso c.Visible)
            End Get
            Set(value As Boolean)
                For Each button In Controls.OfType(Of Control).Where(Function(c) Not TypeOf c Is TextBox)
                    button.Visible = value
                Next
            End Set
        End Property

        ''' <summary>What the field shows; "" leaves it empty, not parsed, until a value is entered.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If value = "" Then
                    UserEdit = False
                    ChangingText = MyBase.Text <> ""
                End If
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub UpdateEditText()
            If DisplayFormat = "" Then
                MyBase.UpdateEditText()
            Else
                ChangingText = True
                Text = Value.ToString(DisplayFormat)
            End If
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public MustInherit Class ValidatorBase
        Public Property ErrorMessage As String
        Public Property HighlightColor As eHighlightColor
        Public Property EmptyValueIsValid As Boolean

        Friend Function IsValid(value As String) As Boolean
            Return value.Trim() <> "" OrElse EmptyValueIsValid
        End Function
    End Class

    Public Class RequiredFieldValidator
        Inherits ValidatorBase

        Public Sub New(errorMessage As String)
            Me.ErrorMessage = errorMessage
        End Sub
    End Class

    ''' <summary>No expression is given to it, so it checks only for an empty value.</summary>
    Public Class RegularExpressionValidator
        Inherits ValidatorBase
    End Class

    ''' <summary>Checks each control given a validator when it is left, and shows its ErrorMessage
    ''' through the ErrorProvider while the value is not valid.</summary>
    Public Class SuperValidator
        Inherits Component

        Public Property ContainerControl As Control
        Public Property ErrorProvider As ErrorProvider
        Public Property Highlighter As Highlighter
        Public Property LicenseKey As String

        Public Sub SetValidator1(control As Control, validator As ValidatorBase)
            AddHandler control.Validating,
                Sub() ErrorProvider?.SetError(control, If(validator.IsValid(control.Text), "", validator.ErrorMessage))
        End Sub
    End Class

    ''' <summary>Marks the focused control with a light background.</summary>
    Public Class Highlighter
        Inherits Component

        Public Property ContainerControl As Control
        Public Property LicenseKey As String

        Public Sub SetHighlightOnFocus(control As Control, highlight As Boolean)
            If Not highlight Then Return
            Dim before As Color
            AddHandler control.Enter, Sub()
                                          before = control.BackColor
                                          control.BackColor = Color.LightYellow
                                      End Sub
            AddHandler control.Leave, Sub() control.BackColor = before
        End Sub
    End Class
End Namespace
