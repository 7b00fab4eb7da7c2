' Stand-in for the DotNetBar control library (DevComponents), which no registry serves: only the
' types and members that factor's designers set or its code calls, on plain Windows Forms controls.

Namespace Global.DevComponents.DotNetBar

    Public Enum eButtonColor
        Orange
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property ImageFixedSize As Size
    End Class

    ''' <summary>Holds the style settings that the designers give a GroupPanel.</summary>
    Public Class GroupPanelStyle
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

End Namespace

Namespace Global.DevComponents.DotNetBar.Controls

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    ''' <summary>A bordered panel that shows its Text as a caption above the controls it holds.</summary>
    Public Class GroupPanel
        Inherits Panel

        Private Const CaptionHeight As Integer = 18

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New GroupPanelStyle
        Public ReadOnly Property StyleMouseDown As New GroupPanelStyle
        Public ReadOnly Property StyleMouseOver As New GroupPanelStyle

        ' The designers place the held controls in the area below the caption.
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each held As Control In Controls
                held.Top += CaptionHeight
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, CaptionHeight, Width, CaptionHeight)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, CaptionHeight), ForeColor, _
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

End Namespace
