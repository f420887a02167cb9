' Stand-in for Infragistics' UltraLabel, UltraGroupBox and UltraButton, built on
' System.Windows.Forms' Label, GroupBox and Button.
Imports System.ComponentModel

Namespace Global.Infragistics.Win.Misc

    Public Enum GroupBoxViewStyle
        Office2007 = 1
    End Enum

    ''' <summary>A Label that shows its Text; Appearance is kept only.</summary>
    Public Class UltraLabel
        Inherits Label
        Public Property Appearance As Appearance
    End Class

    ''' <summary>A GroupBox that shows its Text as caption; Appearance and ViewStyle are kept only.</summary>
    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property Appearance As Appearance
        Public Property ViewStyle As GroupBoxViewStyle
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A Button; raises Click as usual.</summary>
    Public Class UltraButton
        Inherits Button
    End Class

End Namespace
