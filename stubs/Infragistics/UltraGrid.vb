' Stand-in for the Infragistics WinForms controls used by the plug-in's designers: small working replacement, not the vendor's library.
' Namespace Infragistics.Win.UltraWinGrid: UltraGrid, a read-only DataGridView filled from its DataSource, with ActiveRow and DoubleClickRow.
Namespace Global.Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' Shows the rows of DataSource/DataMember (read directly, no WinForms binding) in unbound columns laid out by
    ''' DisplayLayout's band (order, width, Hidden). DataBind re-reads them. Double-clicking a row makes it the
    ''' ActiveRow and raises DoubleClickRow.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView

        Public Event InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs)
        Public Event DoubleClickRow(ByVal sender As Object, ByVal e As DoubleClickRowEventArgs)

        Private _source As Object
        Private _member As String
        Private _active As DataGridViewRow

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            [ReadOnly] = True
            MultiSelect = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub

        Public ReadOnly Property DisplayLayout As New UltraGridLayout

        Public Shadows Property DataSource As Object
            Get
                Return _source
            End Get
            Set(ByVal v As Object)
                _source = v
                DataBind()
            End Set
        End Property

        Public Shadows Property DataMember As String
            Get
                Return _member
            End Get
            Set(ByVal v As String)
                _member = v
                DataBind()
            End Set
        End Property

        ''' <summary>Re-reads columns and rows; each grid row keeps its DataRow in Tag.</summary>
        Public Sub DataBind()
            Dim t As DataTable = ResolveTable(_source, _member)
            _active = Nothing
            Rows.Clear()
            Columns.Clear()
            If t Is Nothing Then Return
            Dim layout As Func(Of DataColumn, UltraGridColumn) = Function(c) DisplayLayout.ColumnFor(t.TableName, c.ColumnName)
            For Each dc As DataColumn In t.Columns.Cast(Of DataColumn)().OrderBy(Function(c) If(layout(c)?.Header.VisiblePosition, Integer.MaxValue))
                Dim gc As DataGridViewColumn = Columns(Columns.Add(dc.ColumnName, dc.ColumnName))
                Dim lc As UltraGridColumn = layout(dc)
                If lc IsNot Nothing Then
                    gc.Visible = Not lc.Hidden
                    If lc.Width > 0 Then gc.Width = lc.Width
                End If
            Next
            For Each r As DataRow In ReadRows(t, Nothing)
                Rows(Rows.Add(Columns.Cast(Of DataGridViewColumn)().Select(Function(c) r(c.Name)).ToArray())).Tag = r
            Next
            RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs)
        End Sub

        ''' <summary>The row last double-clicked or made current; Nothing when there is none.</summary>
        Public ReadOnly Property ActiveRow As UltraGridRow
            Get
                ' ActiveRow can only be read in this stub, unlike Infragistics, where setting it
                ' activates a row.
                Dim r As DataGridViewRow = If(_active, CurrentRow)
                If r Is Nothing OrElse r.Index < 0 Then Return Nothing
                Return New UltraGridRow(r)
            End Get
        End Property

        Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
            _active = CurrentRow
            MyBase.OnCurrentCellChanged(e)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim hit As HitTestInfo = HitTest(e.X, e.Y)
            If hit.RowIndex >= 0 AndAlso hit.RowIndex < Rows.Count Then
                _active = Rows(hit.RowIndex)
                RaiseEvent DoubleClickRow(Me, New DoubleClickRowEventArgs)
            End If
        End Sub
    End Class

    Public Class UltraGridRow
        Friend Sub New(ByVal row As DataGridViewRow)
            Cells = New UltraGridCellsCollection(row)
        End Sub

        Public ReadOnly Property Cells As UltraGridCellsCollection
    End Class

    ''' <summary>Cells by column key (case-insensitive), hidden columns included.</summary>
    Public Class UltraGridCellsCollection
        Private ReadOnly _row As DataGridViewRow

        Friend Sub New(ByVal row As DataGridViewRow)
            _row = row
        End Sub

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridCell
            Get
                Dim dr As DataRow = TryCast(_row.Tag, DataRow)
                If dr IsNot Nothing AndAlso dr.Table.Columns.Contains(key) Then Return New UltraGridCell(dr(key))
                For Each c As DataGridViewCell In _row.Cells
                    If String.Equals(c.OwningColumn.Name, key, StringComparison.OrdinalIgnoreCase) Then Return New UltraGridCell(c.Value)
                Next
                Throw New ArgumentException("No column '" & key & "' in the row.", NameOf(key))
            End Get
        End Property
    End Class

    Public Class UltraGridCell
        Friend Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Read-only in this stub, unlike Infragistics, where a cell's Value can be set.
        ''' </summary>
        Public ReadOnly Property Value As Object
    End Class

    ''' <summary>
    ''' No Layout property here, unlike Infragistics, where InitializeLayout handlers receive the
    ''' grid's layout through these args.
    ''' </summary>
    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' No Row property here, unlike Infragistics, whose DoubleClickRow args carry the clicked row.
    ''' Handlers read ActiveRow instead, which is set before the event is raised.
    ''' </summary>
    Public Class DoubleClickRowEventArgs
        Inherits EventArgs
    End Class

End Namespace
