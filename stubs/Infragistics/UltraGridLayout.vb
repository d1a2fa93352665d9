' Stand-in for the Infragistics WinForms controls used by the plug-in's designers: small working replacement, not the vendor's library.
' Namespace Infragistics.Win.UltraWinGrid: the DisplayLayout objects the designers fill (look-only, except band columns: the grid applies their order, width and Hidden).
Namespace Global.Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' Unlike Infragistics, which draws and behaves by Appearance, Override and the scroll and view
    ''' settings, this stub never applies those settings to the grid.
    ''' </summary>
    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property Scrollbars As Scrollbars
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand

        ''' <summary>The designer's column for a table column: band keyed like the table (else the first band), column keyed like the column.</summary>
        Friend Function ColumnFor(ByVal table As String, ByVal column As String) As UltraGridColumn
            Dim band As UltraGridBand = If(BandsSerializer.FirstOrDefault(Function(b) String.Equals(b.Key, table, StringComparison.OrdinalIgnoreCase)), BandsSerializer.FirstOrDefault())
            If band Is Nothing Then Return Nothing
            Return band.Columns.FirstOrDefault(Function(c) String.Equals(c.Key, column, StringComparison.OrdinalIgnoreCase))
        End Function
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property PromptAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property TemplateAddRowAppearance As Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CellPadding As Integer
        Public Property HeaderStyle As HeaderStyle
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowRowFiltering As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property FilterOperatorDefaultValue As FilterOperatorDefaultValue
        Public Property FilterUIType As FilterUIType
        Public Property RowSizing As RowSizing
        Public Property CellClickAction As CellClickAction
        Public Property RowSelectors As DefaultableBoolean
        Public Property HeaderClickAction As HeaderClickAction
    End Class

    Public Class UltraGridBand
        ''' <summary>
        ''' parentIndex is ignored in this stub, so bands form no hierarchy. In Infragistics it
        ''' names the band's parent.
        ''' </summary>
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New UltraGridColumnsCollection
    End Class

    Public Class UltraGridColumnsCollection
        Inherits List(Of UltraGridColumn)

        Public Overloads Sub AddRange(ByVal columns As Object())
            MyBase.AddRange(columns.Cast(Of UltraGridColumn)())
        End Sub
    End Class

    Public Class UltraGridColumn
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New UltraGridColumnHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer
    End Class

    Public Class UltraGridColumnHeader
        Public Property VisiblePosition As Integer
    End Class

    Public Enum AllowAddNew
        No
    End Enum

    Public Enum CellClickAction
        CellSelect
    End Enum

    Public Enum FilterOperatorDefaultValue
        Contains
    End Enum

    Public Enum FilterUIType
        FilterRow
    End Enum

    Public Enum HeaderClickAction
        SortMulti
        SortSingle
    End Enum

    Public Enum RowSizing
        AutoFree
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum Scrollbars
        Both
    End Enum

    Public Enum UltraComboStyle
        DropDownList
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

End Namespace
