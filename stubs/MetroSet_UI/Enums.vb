' Stand-in for the MetroSet_UI control library, written from the program's calls:
' the enumerations, with the values the program uses.

Namespace MetroSet_UI.Enums

    ''' <summary>Theme of a control or form. The program sets Light, Dark or Custom.</summary>
    Public Enum Style
        Light
        Dark
        Custom
    End Enum

    ''' <summary>State of a check box or switch, kept in step with Checked / Switched.</summary>
    Public Enum CheckState
        Unchecked
        Checked
    End Enum

    ''' <summary>How a check box draws its mark.</summary>
    Public Enum SignStyle
        Sign
    End Enum

    ''' <summary>How a tab control draws its selected tab: Style1 fills it, Style2 underlines it.</summary>
    Public Enum TabStyle
        Style1
        Style2
    End Enum

    ''' <summary>Direction of a divider's line.</summary>
    Public Enum DividerStyle
        Horizontal
        Vertical
    End Enum

    ''' <summary>Easing of the tab control's page animation (kept; pages switch at once).</summary>
    Public Enum EasingType
        Linear
        CubeOut
    End Enum

    ''' <summary>Direction of a progress bar.</summary>
    Public Enum ProgressOrientation
        Horizontal
    End Enum

End Namespace
