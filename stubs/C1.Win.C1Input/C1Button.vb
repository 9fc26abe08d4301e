' Stand-in for ComponentOne's C1Input (not served by any package registry here):
' the C1Button that ConfigReporteAsfi places, a plain Windows Forms Button with the
' members the form sets. It draws no visual styles.
Namespace C1.Win.C1Input

    Public Enum VisualStyle
        Office2007Silver
    End Enum

    Public Class C1Button
        Inherits System.Windows.Forms.Button
        Implements System.ComponentModel.ISupportInitialize

        Public Property VisualStyle As VisualStyle

        Public Property VisualStyleBaseStyle As VisualStyle

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
