' Stand-in for the Infragistics.Win appearance types and the Misc and UltraWinForm controls that
' frmOffering places: plain WinForms controls, whose appearances and styles are plain settings
' that nothing draws.
Namespace Infragistics.Win
    Public Enum Alpha
        Transparent
    End Enum

    Public Enum ButtonDisplayStyle
        Always
    End Enum

    ''' <summary>Visual Basic turns a plain Boolean into these values, as frmOffering's Load does.</summary>
    Public Enum DefaultableBoolean
        [False] = 0
        [True] = -1
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum GradientStyle
        ForwardDiagonal
        BackwardDiagonal
    End Enum

    Public Enum HAlign
        Center
    End Enum

    Public Enum VAlign
        Middle
    End Enum

    Public Enum HeaderStyle
        XPThemed
    End Enum

    Public Enum TextRenderingMode
        GDI
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum TimeSpanFormat
        Days
    End Enum

    Public Enum UIElementBorderStyle
        Solid
        Dotted
    End Enum

    Public Enum UIElementButtonStyle
        FlatBorderless
    End Enum

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderAlpha As Alpha
        Public Property BorderColor As Color
        Public Property BorderColor3DBase As Color
        Public ReadOnly Property FontData As New FontData
        Public Property ForeColor As Color
        Public Property Image As Image
        Public Property ImageBackgroundStretchMargins As ImageBackgroundStretchMargins
        Public Property ImageHAlign As HAlign
        Public Property ImageVAlign As VAlign
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
    End Class

    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Class ImageBackgroundStretchMargins
        ''' <summary>
        ''' The four margins are dropped here, while the Infragistics class keeps them as Left, Top,
        ''' Right and Bottom.
        ''' </summary>
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.Misc
    Public Class UltraButton
        Inherits Button
        Public Property Appearance As Appearance
        Public Property ImageSize As Size
        Public Property TextRenderingMode As TextRenderingMode
    End Class

    Public Class UltraLabel
        Inherits Label
        Public Property Appearance As Appearance
        Public Property TextRenderingMode As TextRenderingMode
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Public Property HeaderAppearance As Appearance
        Public Property TextRenderingMode As TextRenderingMode

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraPanel
        Inherits Panel
        Public Property Appearance As Appearance

        ''' <summary>The panel draws no border of its own, so it is its own client area.</summary>
        Public ReadOnly Property ClientArea As Panel
            Get
                Return Me
            End Get
        End Property
    End Class

    Public Class UltraSplitter
        Inherits Splitter
        Public Property RestoreExtent As Integer
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinForm
    Public Enum UltraFormStyle
        WhidbeyMDIChild
    End Enum

    ''' <summary>The values of the DockStyle that each position docks to.</summary>
    Public Enum DockedPosition
        Top = DockStyle.Top
        Bottom = DockStyle.Bottom
        Left = DockStyle.Left
        Right = DockStyle.Right
    End Enum

    Public Class FormStyleSettings
        Public Property Style As UltraFormStyle
    End Class

    Public Class UltraFormManager
        Inherits Component
        Implements ISupportInitialize
        Public Property Form As Form
        Public ReadOnly Property FormStyleSettings As New FormStyleSettings

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A band along one edge of the form, docked there.</summary>
    Public Class UltraFormDockArea
        Inherits Control
        Public Property FormManager As UltraFormManager
        Public Property InitialResizeAreaExtent As Integer

        Public Property DockedPosition As DockedPosition
            Get
                Return CType(Dock, DockedPosition)
            End Get
            Set(value As DockedPosition)
                Dock = CType(value, DockStyle)
            End Set
        End Property
    End Class
End Namespace
