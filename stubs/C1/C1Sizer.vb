' Stand-in for ComponentOne's C1.Win.C1Sizer and the status bar of C1.Win.C1Ribbon: plain WinForms containers.
Imports System.ComponentModel

Namespace C1.Win.C1Sizer

    Public Enum AutoSizeEnum
        None
        Grid
    End Enum

    ''' <summary>A panel; its children keep the positions the designer gives them.</summary>
    Public Class C1Sizer
        Inherits Panel
        Implements ISupportInitialize

        Public Property GridDefinition As String
        Public Shadows Property AutoSizeMode As AutoSizeEnum

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace C1.Win.C1Ribbon

    Public Class C1StatusBar
        Inherits StatusStrip
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
