' Stand-in for Infragistics' Appearance object and shared enums, for the stand-in controls built on
' System.Windows.Forms. The stand-ins keep these settings but draw with the ordinary WinForms look.
Imports System.Drawing

Namespace Global.Infragistics.Win

    ''' <summary>Look settings; each property keeps what it is given.</summary>
    Public Class Appearance
        Public Property AlphaLevel As Short
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorAlpha As Alpha
        Public Property BackColorDisabled As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderColor3DBase As Color
        Public Property ForeColor As Color
        Public Property ForeColorDisabled As Color
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
    End Class

    Public Enum Alpha
        Transparent = 1
    End Enum

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        Office2007 = 1
    End Enum

    Public Enum GradientAlignment
        Element = 1
    End Enum

    Public Enum GradientStyle
        Horizontal = 1
        Vertical
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand = 1
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter = 1
    End Enum

    Public Enum UIElementBorderStyle
        Solid = 1
        Dotted
    End Enum

End Namespace
