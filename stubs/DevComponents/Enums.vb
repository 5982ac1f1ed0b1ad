' Stand-in for the DevComponents control suite: the enumerations with the members that the
' program's forms name. Where a value stands for a WinForms value, it holds that value.

Namespace DevComponents.DotNetBar
    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eHotTrackingStyle
        Image
    End Enum

    Public Enum eShortcut
        F2 = Keys.F2
        F9 = Keys.F9
        CtrlC = Keys.Control Or Keys.C
        CtrlN = Keys.Control Or Keys.N
        AltF4 = Keys.Alt Or Keys.F4
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
    End Enum

    Public Enum eSymbolSet
        Material
    End Enum

    Public Enum eStyle
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2007VistaGlass
        Office2010Silver
        Office2010Blue
        Office2010Black
        Windows7Blue
        VisualStudio2010Blue
        Metro
        VisualStudio2012Light
        VisualStudio2012Dark
        OfficeMobile2014
        Office2016
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eItemAlignment
        Far = ToolStripItemAlignment.Right
    End Enum

    Public Enum eCheckBoxStyle
        RadioButton = 1
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eBorderType
        SingleLine
        RaisedInner
    End Enum

    Public Enum eStyleTextAlignment
        Center
    End Enum

    Public Enum eTooltipColor
        Gray
    End Enum

    ' The member's name is a colour name: the toast is shown in that colour.
    Public Enum eToastGlowColor
        Red
    End Enum

    Public Enum eToastPosition
        TopCenter
    End Enum
End Namespace

Namespace DevComponents.DotNetBar.Validator
    Public Enum eHighlightColor
        Red
    End Enum
End Namespace

Namespace DevComponents.Editors
    Public Enum eHorizontalAlignment
        Right
    End Enum
End Namespace

Namespace DevComponents.Instrumentation
    Public Enum DisplayPlacement
        Center
        Far
    End Enum

    ' The designer stores the marker style and the gradient fill type as numbers only.
    Public Enum GaugeMarkerStyle
        Plain
    End Enum

    Public Enum GradientFillType
        Plain
    End Enum

    Public Enum GaugeTickMarkOverlap
        None
    End Enum

    Public Enum PointerStyle
        Bar
    End Enum
End Namespace
