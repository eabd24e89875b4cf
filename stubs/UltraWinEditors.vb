' Stand-in for the Infragistics UltraWinEditors controls that frmOffering places: a plain TextBox
' and NumericUpDown, whose appearances and buttons are plain settings that nothing draws.
Namespace Infragistics.Win.UltraWinEditors
    Public Class EditorButton
        Public Property Appearance As Appearance
        Public Property ButtonStyle As UIElementButtonStyle
    End Class

    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize
        Public Property Appearance As Appearance
        Public ReadOnly Property ButtonsRight As New List(Of EditorButton)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraNumericEditor
        Inherits NumericUpDown
        Public Property Appearance As Appearance
        Public Property SpinButtonDisplayStyle As ButtonDisplayStyle
    End Class
End Namespace
