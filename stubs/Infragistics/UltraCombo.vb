' Stand-in for the Infragistics WinForms controls used by the plug-in's designers: small working replacement, not the vendor's library.
' Namespace Infragistics.Win.UltraWinGrid: UltraCombo, a drop-down list over the rows of a DataSet table or BindingSource.
Namespace Global.Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' A ComboBox (always a drop-down list) that fills its Items itself from DataSource/DataMember, without WinForms
    ''' binding. Text is the selected row's DisplayMember text and Value its ValueMember cell; setting either selects
    ''' the matching row ("" or Nothing clears). DataBind re-reads the rows, keeping the selected value if it is still there.
    ''' </summary>
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize

        Private _rows As List(Of DataRow) = New List(Of DataRow)
        Private _source As Object
        Private _member, _displayMember, _valueMember As String
        Private _busy As Boolean
        Private _kept As Integer = -1
        Private _keptValue As Object

        Public Sub New()
            MyBase.DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property CharacterCasing As CharacterCasing
        Public Shadows Property DropDownStyle As UltraComboStyle
        ''' <summary>While True the user cannot change the selection; code still can.</summary>
        Public Property [ReadOnly] As Boolean

        Public Shadows Property DataSource As Object
            Get
                Return _source
            End Get
            Set(ByVal v As Object)
                _source = v
                DataBind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _member
            End Get
            Set(ByVal v As String)
                _member = v
                DataBind()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(ByVal v As String)
                _displayMember = v
                DataBind()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(ByVal v As String)
                _valueMember = v
                DataBind()
            End Set
        End Property

        Private Function DisplayOf(ByVal r As DataRow) As String
            Return Convert.ToString(CellOf(r, If(String.IsNullOrEmpty(_displayMember), _valueMember, _displayMember)), CultureInfo.CurrentCulture)
        End Function

        Private Function KeyOf(ByVal r As DataRow) As String
            Return Convert.ToString(CellOf(r, _valueMember), CultureInfo.InvariantCulture).Trim()
        End Function

        Private ReadOnly Property SelectedRow As DataRow
            Get
                Dim i As Integer = SelectedIndex
                If _rows Is Nothing OrElse i < 0 OrElse i >= _rows.Count Then Return Nothing
                ' A row removed from its table (the catalog is being re-read) is no selection.
                If _rows(i).RowState = DataRowState.Detached Then Return Nothing
                Return _rows(i)
            End Get
        End Property

        ''' <summary>Selects row i (-1: none) on behalf of code.</summary>
        Private Sub SelectRow(ByVal i As Integer)
            _busy = True
            Try
                MyBase.SelectedIndex = i
                _kept = i
                _keptValue = Value
            Finally
                _busy = False
            End Try
        End Sub

        ''' <summary>Re-reads the rows from DataSource/DataMember.</summary>
        Public Sub DataBind()
            ' The selected row may already be gone from a table cleared for re-reading; its value is kept.
            Dim keep As Object = _keptValue
            _busy = True
            Try
                _rows = ReadRows(_source, _member)
                BeginUpdate()
                Items.Clear()
                For Each r As DataRow In _rows
                    Items.Add(DisplayOf(r))
                Next
                EndUpdate()
            Finally
                _busy = False
            End Try
            Value = keep
        End Sub

        Public Property Value As Object
            Get
                Return CellOf(SelectedRow, _valueMember)
            End Get
            Set(ByVal v As Object)
                Dim key As String = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
                SelectRow(If(v Is Nothing OrElse TypeOf v Is DBNull, -1, _rows.FindIndex(Function(r) KeyOf(r) = key)))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If _rows Is Nothing Then Return MyBase.Text
                Dim r As DataRow = SelectedRow
                Return If(r Is Nothing, "", DisplayOf(r))
            End Get
            Set(ByVal v As String)
                If _rows Is Nothing OrElse _busy Then
                    MyBase.Text = v
                    Return
                End If
                v = If(v, "").Trim()
                SelectRow(If(v = "", -1, _rows.FindIndex(Function(r) String.Equals(DisplayOf(r).Trim(), v, StringComparison.OrdinalIgnoreCase))))
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not _busy Then
                If [ReadOnly] AndAlso SelectedIndex <> _kept Then
                    SelectRow(_kept)
                    Return
                End If
                _kept = SelectedIndex
                _keptValue = Value
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If [ReadOnly] Then e.SuppressKeyPress = True : e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnDropDown(ByVal e As EventArgs)
            If [ReadOnly] Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
            MyBase.OnDropDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
