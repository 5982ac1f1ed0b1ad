<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GaugeLinearScale1 As DevComponents.Instrumentation.GaugeLinearScale = New DevComponents.Instrumentation.GaugeLinearScale()
        Dim GaugeCustomLabel1 As DevComponents.Instrumentation.GaugeCustomLabel = New DevComponents.Instrumentation.GaugeCustomLabel()
        Dim GaugeCustomLabel2 As DevComponents.Instrumentation.GaugeCustomLabel = New DevComponents.Instrumentation.GaugeCustomLabel()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim GaugePointer1 As DevComponents.Instrumentation.GaugePointer = New DevComponents.Instrumentation.GaugePointer()
        Dim GaugeRange1 As DevComponents.Instrumentation.GaugeRange = New DevComponents.Instrumentation.GaugeRange()
        Me.gcLinear7 = New DevComponents.Instrumentation.GaugeControl()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RatingStar1 = New DevComponents.DotNetBar.Controls.RatingStar()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtGroesse = New DevComponents.Editors.DoubleInput()
        Me.txtGewicht = New DevComponents.Editors.DoubleInput()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.Line1 = New DevComponents.DotNetBar.Controls.Line()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RegularExpressionValidator1 = New DevComponents.DotNetBar.Validator.RegularExpressionValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.wiki_link_mann = New System.Windows.Forms.LinkLabel()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.Line2 = New DevComponents.DotNetBar.Controls.Line()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.lblBMItxt = New DevComponents.DotNetBar.LabelX()
        Me.lblText = New DevComponents.DotNetBar.LabelX()
        Me.ReflectionImage1 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.SuperTooltip2 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.lblBMI = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.lblNormalgewicht = New DevComponents.DotNetBar.LabelX()
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem()
        CType(Me.gcLinear7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroesse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGewicht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcLinear7
        '
        Me.gcLinear7.BackColor = System.Drawing.Color.Transparent
        Me.gcLinear7.Frame.AddGlassEffect = True
        Me.gcLinear7.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        GaugeLinearScale1.BorderColor = System.Drawing.Color.DimGray
        GaugeLinearScale1.BorderWidth = 1
        GaugeCustomLabel1.Layout.ScaleOffset = 0.03!
        GaugeCustomLabel1.Name = "Label1"
        GaugeCustomLabel1.Text = "0"
        GaugeCustomLabel1.TickMark.Layout.Length = 0.111!
        GaugeCustomLabel1.TickMark.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Center
        GaugeCustomLabel1.TickMark.Layout.ScaleOffset = 0.025!
        GaugeCustomLabel1.TickMark.Layout.Style = CType(9, DevComponents.Instrumentation.GaugeMarkerStyle)
        GaugeCustomLabel1.TickMark.Layout.Width = 0.055!
        GaugeCustomLabel1.Value = 0.0R
        GaugeCustomLabel2.Layout.ScaleOffset = 0.03!
        GaugeCustomLabel2.Name = "Label2"
        GaugeCustomLabel2.Text = "50"
        GaugeCustomLabel2.TickMark.Layout.Length = 0.111!
        GaugeCustomLabel2.TickMark.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Center
        GaugeCustomLabel2.TickMark.Layout.ScaleOffset = 0.025!
        GaugeCustomLabel2.TickMark.Layout.Style = CType(8, DevComponents.Instrumentation.GaugeMarkerStyle)
        GaugeCustomLabel2.TickMark.Layout.Width = 0.055!
        GaugeCustomLabel2.Value = 50.0R
        GaugeLinearScale1.CustomLabels.AddRange(New DevComponents.Instrumentation.GaugeCustomLabel() {GaugeCustomLabel1, GaugeCustomLabel2})
        GaugeLinearScale1.Labels.Layout.ScaleOffset = 0.03!
        GaugeLinearScale1.Location = CType(resources.GetObject("GaugeLinearScale1.Location"), System.Drawing.PointF)
        GaugeLinearScale1.MajorTickMarks.Layout.Length = 0.111!
        GaugeLinearScale1.MajorTickMarks.Layout.Overlap = DevComponents.Instrumentation.GaugeTickMarkOverlap.None
        GaugeLinearScale1.MajorTickMarks.Layout.Placement = DevComponents.Instrumentation.DisplayPlacement.Center
        GaugeLinearScale1.MajorTickMarks.Layout.ScaleOffset = 0.025!
        GaugeLinearScale1.MajorTickMarks.Layout.Style = CType(8, DevComponents.Instrumentation.GaugeMarkerStyle)
        GaugeLinearScale1.MajorTickMarks.Layout.Width = 0.055!
        GaugeLinearScale1.MaxPin.EndOffset = 0.028!
        GaugeLinearScale1.MaxPin.Name = "MaxPin"
        GaugeLinearScale1.MaxPin.Visible = False
        GaugeLinearScale1.MaxValue = 50.0R
        GaugeLinearScale1.MinorTickMarks.Layout.Width = 0.03!
        GaugeLinearScale1.MinPin.EndOffset = 0.028!
        GaugeLinearScale1.MinPin.Name = "MinPin"
        GaugeLinearScale1.MinPin.Visible = False
        GaugeLinearScale1.Name = "Scale1"
        GaugeLinearScale1.Orientation = System.Windows.Forms.Orientation.Vertical
        GaugePointer1.CapFillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer1.CapFillColor.BorderWidth = 1
        GaugePointer1.CapFillColor.Color1 = System.Drawing.Color.WhiteSmoke
        GaugePointer1.CapFillColor.Color2 = System.Drawing.Color.DimGray
        GaugePointer1.DampeningSweepTime = 6.0R
        GaugePointer1.FillColor.BorderColor = System.Drawing.Color.DimGray
        GaugePointer1.FillColor.BorderWidth = 1
        GaugePointer1.FillColor.Color1 = System.Drawing.Color.GreenYellow
        GaugePointer1.FillColor.Color2 = System.Drawing.Color.Green
        GaugePointer1.FillColor.GradientFillType = CType(5, DevComponents.Instrumentation.GradientFillType)
        GaugePointer1.Name = "Bar"
        GaugePointer1.ScaleOffset = -0.013!
        GaugePointer1.Style = DevComponents.Instrumentation.PointerStyle.Bar
        GaugePointer1.ThermoBackColor.BorderColor = System.Drawing.Color.Black
        GaugePointer1.ThermoBackColor.BorderWidth = 1
        GaugePointer1.ThermoBackColor.Color1 = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        GaugePointer1.Value = 0.0R
        GaugePointer1.Width = 0.098!
        GaugeLinearScale1.Pointers.AddRange(New DevComponents.Instrumentation.GaugePointer() {GaugePointer1})
        GaugeRange1.EndValue = 50.0R
        GaugeRange1.EndWidth = 0.068!
        GaugeRange1.FillColor.BorderColor = System.Drawing.Color.Black
        GaugeRange1.FillColor.BorderWidth = 1
        GaugeRange1.FillColor.Color1 = System.Drawing.Color.GreenYellow
        GaugeRange1.FillColor.Color2 = System.Drawing.Color.Red
        GaugeRange1.MajorTickMarkFillColor.BorderWidth = 1
        GaugeRange1.Name = "Range1"
        GaugeRange1.Placement = DevComponents.Instrumentation.DisplayPlacement.Far
        GaugeRange1.ScaleOffset = 0.066!
        GaugeRange1.StartValue = 18.0R
        GaugeRange1.StartWidth = 0.068!
        GaugeLinearScale1.Ranges.AddRange(New DevComponents.Instrumentation.GaugeRange() {GaugeRange1})
        GaugeLinearScale1.Width = 0.139!
        Me.gcLinear7.LinearScales.AddRange(New DevComponents.Instrumentation.GaugeLinearScale() {GaugeLinearScale1})
        Me.gcLinear7.Location = New System.Drawing.Point(0, 60)
        Me.gcLinear7.Name = "gcLinear7"
        Me.gcLinear7.Size = New System.Drawing.Size(157, 498)
        Me.gcLinear7.TabIndex = 6
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.Highlighter2.SetHighlightOnFocus(Me.ButtonX1, True)
        Me.ButtonX1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ErrorProvider1.SetIconAlignment(Me.ButtonX1, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.ButtonX1.Location = New System.Drawing.Point(437, 261)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.F9)
        Me.ButtonX1.Size = New System.Drawing.Size(158, 40)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.Symbol = "58826"
        Me.ButtonX1.SymbolColor = System.Drawing.Color.ForestGreen
        Me.ButtonX1.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonX1.TabIndex = 7
        Me.ButtonX1.Text = "Jetzt auswerten!"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(242, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer)))
        '
        'BalloonTip1
        '
        Me.BalloonTip1.ShowCloseButton = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.BalloonTip1.SetBalloonCaption(Me.CheckBox1, "Hinweis")
        Me.BalloonTip1.SetBalloonText(Me.CheckBox1, "Setzen Sie hier ein Häkchen, wenn die Eingaben gespeichert werden sollen.")
        Me.CheckBox1.Location = New System.Drawing.Point(202, 260)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox1.TabIndex = 22
        Me.CheckBox1.Text = "Eingaben merken"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RatingStar1
        '
        Me.RatingStar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RatingStar1.Location = New System.Drawing.Point(12, 533)
        Me.RatingStar1.Name = "RatingStar1"
        Me.RatingStar1.Size = New System.Drawing.Size(163, 25)
        Me.RatingStar1.TabIndex = 8
        Me.RatingStar1.Text = "Bewerten Sie uns"
        Me.RatingStar1.TextColor = System.Drawing.Color.Empty
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "DotNetBar Bar (Bar1)"
        Me.Bar1.AccessibleName = "DotNetBar Bar"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.Bar1.AntiAlias = True
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Bar1.IsMaximized = False
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem3, Me.ButtonItem8, Me.ButtonItem11})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.MenuBar = True
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(608, 24)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 9
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem6, Me.ButtonItem2})
        Me.ButtonItem1.Text = "&Datei"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.AlternateShortCutText = "Strg+N"
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlN)
        Me.ButtonItem6.Symbol = "57933"
        Me.ButtonItem6.SymbolColor = System.Drawing.Color.Silver
        Me.ButtonItem6.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem6.Text = "&Neu"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.AlternateShortCutText = "Alt+F4"
        Me.ButtonItem2.BeginGroup = True
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF4)
        Me.ButtonItem2.Symbol = "57676"
        Me.ButtonItem2.SymbolColor = System.Drawing.Color.Red
        Me.ButtonItem2.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem2.Text = "Programm &beenden"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem4, Me.ButtonItem5})
        Me.ButtonItem3.Text = "&Bearbeiten"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.ButtonItem4.Symbol = "57677"
        Me.ButtonItem4.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonItem4.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem4.Text = "<b>BMI-Wert</b> &kopieren"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.BeginGroup = True
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Symbol = ChrW(&HF080)
        Me.ButtonItem5.Text = "<b>&Berechnung</b> kopieren"
        Me.ButtonItem5.Visible = False
        '
        'ButtonItem8
        '
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem9, Me.ButtonItem25, Me.ButtonItem10})
        Me.ButtonItem8.Text = "&?"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Symbol = "59527"
        Me.ButtonItem9.SymbolColor = System.Drawing.Color.Blue
        Me.ButtonItem9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem9.Text = "&Hilfe"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.BeginGroup = True
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Symbol = ChrW(&HF015)
        Me.ButtonItem10.SymbolColor = System.Drawing.Color.Olive
        Me.ButtonItem10.Text = "&Copyright"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem18, Me.ButtonItem19, Me.ButtonItem13, Me.ButtonItem20, Me.ButtonItem21, Me.ButtonItem22, Me.ButtonItem23, Me.ButtonItem7, Me.ButtonItem24})
        Me.ButtonItem11.Text = "&Style"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.AutoCheckOnClick = True
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.OptionGroup = "Style"
        Me.ButtonItem12.Text = "Office 2007 Blue"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.AutoCheckOnClick = True
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.OptionGroup = "Style"
        Me.ButtonItem14.Text = "Office 2007 Silver"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.AutoCheckOnClick = True
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.OptionGroup = "Style"
        Me.ButtonItem15.Text = "Office 2007 Black"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.AutoCheckOnClick = True
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.OptionGroup = "Style"
        Me.ButtonItem16.Text = "Vista"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.AutoCheckOnClick = True
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.OptionGroup = "Style"
        Me.ButtonItem17.Text = "Office 2010 Blue"
        '
        'ButtonItem18
        '
        Me.ButtonItem18.AutoCheckOnClick = True
        Me.ButtonItem18.Name = "ButtonItem18"
        Me.ButtonItem18.OptionGroup = "Style"
        Me.ButtonItem18.Text = "Office 2010 Silver"
        '
        'ButtonItem19
        '
        Me.ButtonItem19.AutoCheckOnClick = True
        Me.ButtonItem19.Name = "ButtonItem19"
        Me.ButtonItem19.OptionGroup = "Style"
        Me.ButtonItem19.Text = "Office 2010 Black"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.AutoCheckOnClick = True
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.OptionGroup = "Style"
        Me.ButtonItem13.Text = "Windows 7 Blue"
        '
        'ButtonItem20
        '
        Me.ButtonItem20.AutoCheckOnClick = True
        Me.ButtonItem20.Name = "ButtonItem20"
        Me.ButtonItem20.OptionGroup = "Style"
        Me.ButtonItem20.Text = "VisualStudio 2010 Blue"
        '
        'ButtonItem21
        '
        Me.ButtonItem21.AutoCheckOnClick = True
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.OptionGroup = "Style"
        Me.ButtonItem21.Text = "Metro"
        '
        'ButtonItem22
        '
        Me.ButtonItem22.AutoCheckOnClick = True
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.OptionGroup = "Style"
        Me.ButtonItem22.Text = "VisualStudio 2012 Light"
        '
        'ButtonItem23
        '
        Me.ButtonItem23.AutoCheckOnClick = True
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.OptionGroup = "Style"
        Me.ButtonItem23.Text = "VisualStudio 2012 Dark"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.AutoCheckOnClick = True
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.OptionGroup = "Style"
        Me.ButtonItem7.Text = "Office Mobile 2014"
        '
        'ButtonItem24
        '
        Me.ButtonItem24.AutoCheckOnClick = True
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.OptionGroup = "Style"
        Me.ButtonItem24.Text = "Office 2016"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelEx1.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx1.Location = New System.Drawing.Point(0, 24)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(608, 35)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelEx1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 10
        Me.PanelEx1.Text = "Ermitteln Sie Ihren Body-Mass-Index"
        '
        'CheckBoxX1
        '
        Me.CheckBoxX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.CheckBoxX1.Location = New System.Drawing.Point(200, 123)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(100, 29)
        Me.CheckBoxX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1.TabIndex = 11
        Me.CheckBoxX1.Text = "männlich"
        '
        'LabelX1
        '
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(200, 96)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(281, 21)
        Me.LabelX1.TabIndex = 12
        Me.LabelX1.Text = "<b>Wählen Sie Ihr Geschlecht aus:</b>"
        '
        'CheckBoxX2
        '
        Me.CheckBoxX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.CheckSignSize = New System.Drawing.Size(16, 16)
        Me.CheckBoxX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorProvider1.SetIconAlignment(Me.CheckBoxX2, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.CheckBoxX2.Location = New System.Drawing.Point(306, 123)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(100, 29)
        Me.CheckBoxX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX2.TabIndex = 13
        Me.CheckBoxX2.Text = "weiblich"
        '
        'LabelX2
        '
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(411, 96)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(185, 21)
        Me.LabelX2.TabIndex = 14
        Me.LabelX2.Text = "<b>Wählen Sie Ihr Altersklasse aus:</b>"
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.Highlighter2.SetHighlightOnFocus(Me.ComboBoxEx1, True)
        Me.ComboBoxEx1.ItemHeight = 26
        Me.ComboBoxEx1.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5, Me.ComboItem6})
        Me.ComboBoxEx1.Location = New System.Drawing.Point(411, 123)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(119, 32)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx1.TabIndex = 15
        Me.SuperValidator1.SetValidator1(Me.ComboBoxEx1, Me.RegularExpressionValidator1)
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "18 - 24"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "25 - 34"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "35 - 44"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "45 - 54"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "55 - 64"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "65 +"
        '
        'LabelX3
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(200, 179)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(145, 21)
        Me.LabelX3.TabIndex = 16
        Me.LabelX3.Text = "<b>Ihre Größe in cm:</b>"
        '
        'txtGroesse
        '
        Me.txtGroesse.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.txtGroesse.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGroesse.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.txtGroesse.DisplayFormat = "#"
        Me.txtGroesse.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter2.SetHighlightOnFocus(Me.txtGroesse, True)
        Me.txtGroesse.Increment = 1.0R
        Me.txtGroesse.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.txtGroesse.Location = New System.Drawing.Point(200, 206)
        Me.txtGroesse.MaxValue = 250.0R
        Me.txtGroesse.MinValue = 1.0R
        Me.txtGroesse.Name = "txtGroesse"
        Me.txtGroesse.ShowUpDown = True
        Me.txtGroesse.Size = New System.Drawing.Size(119, 32)
        Me.txtGroesse.TabIndex = 17
        Me.SuperValidator1.SetValidator1(Me.txtGroesse, Me.RequiredFieldValidator1)
        Me.txtGroesse.Value = 1.0R
        '
        'txtGewicht
        '
        Me.txtGewicht.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.txtGewicht.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGewicht.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.txtGewicht.DisplayFormat = "#"
        Me.txtGewicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Highlighter2.SetHighlightOnFocus(Me.txtGewicht, True)
        Me.txtGewicht.Increment = 1.0R
        Me.txtGewicht.InputHorizontalAlignment = DevComponents.Editors.eHorizontalAlignment.Right
        Me.txtGewicht.Location = New System.Drawing.Point(411, 206)
        Me.txtGewicht.MaxValue = 300.0R
        Me.txtGewicht.MinValue = 1.0R
        Me.txtGewicht.Name = "txtGewicht"
        Me.txtGewicht.ShowUpDown = True
        Me.txtGewicht.Size = New System.Drawing.Size(119, 32)
        Me.txtGewicht.TabIndex = 19
        Me.txtGewicht.Value = 1.0R
        '
        'LabelX4
        '
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(411, 179)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(145, 21)
        Me.LabelX4.TabIndex = 18
        Me.LabelX4.Text = "<b>Ihr Gewicht in kg:</b>"
        '
        'Line1
        '
        Me.Line1.Location = New System.Drawing.Point(200, 245)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(395, 10)
        Me.Line1.TabIndex = 20
        Me.Line1.Text = "Line1"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter2
        Me.SuperValidator1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'RegularExpressionValidator1
        '
        Me.RegularExpressionValidator1.EmptyValueIsValid = True
        Me.RegularExpressionValidator1.ErrorMessage = "Your error message here."
        Me.RegularExpressionValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'Highlighter2
        '
        Me.Highlighter2.ContainerControl = Me
        Me.Highlighter2.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'wiki_link_mann
        '
        Me.wiki_link_mann.AutoSize = True
        Me.wiki_link_mann.BackColor = System.Drawing.Color.Transparent
        Me.wiki_link_mann.Cursor = System.Windows.Forms.Cursors.Hand
        Me.wiki_link_mann.Location = New System.Drawing.Point(248, 210)
        Me.wiki_link_mann.Name = "wiki_link_mann"
        Me.wiki_link_mann.Size = New System.Drawing.Size(59, 13)
        Me.wiki_link_mann.TabIndex = 8
        Me.wiki_link_mann.TabStop = True
        Me.wiki_link_mann.Text = "LinkLabel1"
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(106, 210)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(142, 21)
        Me.LabelX6.TabIndex = 7
        Me.LabelX6.Text = "Thema bei Wikipedia (DE):"
        Me.LabelX6.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.Color.Transparent
        Me.Line2.Location = New System.Drawing.Point(106, 199)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(269, 8)
        Me.Line2.TabIndex = 6
        Me.Line2.Text = "Line2"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(111, 50)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(69, 25)
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = "Optimal wäre:"
        Me.LabelX5.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'lblBMItxt
        '
        Me.lblBMItxt.BackColor = System.Drawing.Color.Transparent
        Me.lblBMItxt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBMItxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBMItxt.ForeColor = System.Drawing.Color.Red
        Me.lblBMItxt.Location = New System.Drawing.Point(254, 39)
        Me.lblBMItxt.Name = "lblBMItxt"
        Me.lblBMItxt.Size = New System.Drawing.Size(53, 36)
        Me.lblBMItxt.TabIndex = 2
        Me.lblBMItxt.Text = "BMI:"
        Me.lblBMItxt.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'lblText
        '
        Me.lblText.BackColor = System.Drawing.Color.Transparent
        Me.lblText.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.Location = New System.Drawing.Point(111, 81)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(260, 119)
        Me.lblText.TabIndex = 1
        Me.lblText.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.lblText.WordWrap = True
        '
        'ReflectionImage1
        '
        Me.ReflectionImage1.BackColor = System.Drawing.Color.Transparent
        Me.ReflectionImage1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage1.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage1.Image = My.Resources.maennchen
        Me.ReflectionImage1.Location = New System.Drawing.Point(3, 38)
        Me.ReflectionImage1.Name = "ReflectionImage1"
        Me.ReflectionImage1.Size = New System.Drawing.Size(102, 162)
        Me.ReflectionImage1.TabIndex = 0
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'SuperTooltip2
        '
        Me.SuperTooltip2.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.SuperTooltip2.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ExpandablePanel1.Controls.Add(Me.wiki_link_mann)
        Me.ExpandablePanel1.Controls.Add(Me.ReflectionImage1)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX6)
        Me.ExpandablePanel1.Controls.Add(Me.lblText)
        Me.ExpandablePanel1.Controls.Add(Me.Line2)
        Me.ExpandablePanel1.Controls.Add(Me.lblBMItxt)
        Me.ExpandablePanel1.Controls.Add(Me.lblBMI)
        Me.ExpandablePanel1.Controls.Add(Me.lblNormalgewicht)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX5)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(202, 323)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(393, 239)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.TabIndex = 23
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Ihre Auswertung"
        '
        'lblBMI
        '
        Me.lblBMI.BackColor = System.Drawing.Color.Transparent
        Me.lblBMI.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBMI.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblBMI.Location = New System.Drawing.Point(313, 38)
        Me.lblBMI.Name = "lblBMI"
        Me.lblBMI.Size = New System.Drawing.Size(56, 37)
        Me.lblBMI.TabIndex = 5
        '
        'lblNormalgewicht
        '
        Me.lblNormalgewicht.BackColor = System.Drawing.Color.Transparent
        Me.lblNormalgewicht.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblNormalgewicht.Location = New System.Drawing.Point(186, 50)
        Me.lblNormalgewicht.Name = "lblNormalgewicht"
        Me.lblNormalgewicht.Size = New System.Drawing.Size(62, 25)
        Me.lblNormalgewicht.TabIndex = 3
        Me.lblNormalgewicht.TextLineAlignment = System.Drawing.StringAlignment.Near
        '
        'ButtonItem25
        '
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.Symbol = "57546"
        Me.ButtonItem25.SymbolColor = System.Drawing.Color.DodgerBlue
        Me.ButtonItem25.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem25.Text = "Support&forum"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 570)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RatingStar1)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.txtGewicht)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.txtGroesse)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.ComboBoxEx1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.CheckBoxX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.CheckBoxX1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.gcLinear7)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Body Mass Index V6.0.0.0"
        CType(Me.gcLinear7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroesse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGewicht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents gcLinear7 As DevComponents.Instrumentation.GaugeControl
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents RatingStar1 As DevComponents.DotNetBar.Controls.RatingStar
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtGroesse As DevComponents.Editors.DoubleInput
    Friend WithEvents txtGewicht As DevComponents.Editors.DoubleInput
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents lblBMItxt As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblText As DevComponents.DotNetBar.LabelX
    Friend WithEvents ReflectionImage1 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents SuperTooltip2 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents RegularExpressionValidator1 As DevComponents.DotNetBar.Validator.RegularExpressionValidator
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents wiki_link_mann As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Line2 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents lblBMI As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents lblNormalgewicht As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem

End Class
