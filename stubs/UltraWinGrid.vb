' Stand-in for the Infragistics UltraCombo: a plain ComboBox bound through DataSource, DisplayMember
' and ValueMember, whose list shows the display member alone. The designer's layout, band and
' columns are plain settings that nothing draws.
Namespace Infragistics.Win.UltraWinGrid
    Public Enum AllowAddNew
        No
    End Enum

    Public Enum CellClickAction
        RowSelect
    End Enum

    Public Enum ColumnAutoSizeMode
        AllRowsInBand
    End Enum

    Public Enum HeaderClickAction
        SortMulti
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum SelectType
        None
        [Single]
    End Enum

    Public Enum TabNavigation
        NextControl
    End Enum

    Public Enum ViewStyle
        SingleBand
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize
        Public Property Appearance As Appearance
        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Property TextRenderingMode As TextRenderingMode

        ''' <summary>Raised when the drop-down list closes.</summary>
        Public Event AfterCloseUp As EventHandler

        ''' <summary>The value member of the row picked.</summary>
        Public ReadOnly Property Value As Object
            Get
                Return SelectedValue
            End Get
        End Property

        ''' <summary>Setting the text picks the row whose display member it is, or none.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                SelectedIndex = FindStringExact(value)
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>True where a row's display member equals the text.</summary>
        Public Function IsItemInList(text As String) As Boolean
            For Each item As Object In Items
                If GetItemText(item) = text Then Return True
            Next
            Return False
        End Function

        ''' <summary>Binding selects nothing: the text stays empty until the user picks or types.</summary>
        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            SelectedIndex = -1
        End Sub

        Protected Overrides Sub OnDropDownClosed(e As EventArgs)
            MyBase.OnDropDownClosed(e)
            RaiseEvent AfterCloseUp(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeRow As SelectType
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Columns As New ArrayList

        ''' <summary>
        ''' The key and parent index are dropped, and the band has no Key, whereas an Infragistics
        ''' UltraGridBand keeps the key it was made with.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
        End Sub
    End Class

    Public Class UltraGridColumn
        Public ReadOnly Property Header As New ColumnHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer

        ''' <summary>
        ''' The key is dropped, so this column has no Key, unlike an Infragistics UltraGridColumn.
        ''' </summary>
        Public Sub New(key As String)
        End Sub
    End Class

    Public Class ColumnHeader
        Public Property Caption As String
        Public Property VisiblePosition As Integer
    End Class
End Namespace
