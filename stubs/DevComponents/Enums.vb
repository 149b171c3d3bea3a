' Stand-in for the enumerations of the DevComponents control suite that frmMain names.
' The form sets most of them by number (CType(n, ...)), so only the members it names are written out.
Namespace DevComponents.DotNetBar
    Public Enum eCornerType
        Square
        Rounded
    End Enum
    Public Enum eImagePosition
        Left
        Right
        Top
        Bottom
    End Enum
    Public Enum eItemAlignment
        Near
        Far
    End Enum
    Public Enum eAmbientSettings
        None
    End Enum
    Public Enum eBorderType
        None
    End Enum
    Public Enum eButtonColor
        None
    End Enum
    Public Enum eColorSchemePart
        None
    End Enum
    Public Enum eDotNetBarStyle
        [Default]
    End Enum
    Public Enum eStyle
        [Default]
    End Enum
    Public Enum eStyleBackgroundImage
        Stretch
    End Enum
End Namespace

Namespace DevComponents.AdvTree
    Public Enum eExpandButtonType
        Rectangle
    End Enum
End Namespace

Namespace DevComponents.Instrumentation
    Public Enum DisplayPlacement
        Near
        Center
        Far
    End Enum
    Public Enum BulbStyle
        Circle
    End Enum
    Public Enum NeedlePointerCapStyle
        None
    End Enum
    Public Enum NeedlePointerStyle
        Style1
    End Enum
    Public Enum GaugeFrameStyle
        None
    End Enum
    Public Enum GaugeMarkerStyle
        None
    End Enum
    Public Enum GradientFillType
        None
    End Enum
End Namespace
