' Stand-in for the Infragistics WinForms controls used by the plug-in's designers: small working replacement, not the vendor's library.
' Namespace Infragistics.Win: the look-only Appearance object, the shared enums, and the data-source helper used by the combo and grid.
Namespace Global.Infragistics.Win

    ''' <summary>Look-only style settings; the designers set them, the stand-in only keeps them.</summary>
    Public Class Appearance
        Public Property AlphaLevel As Short
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorDisabled As Color
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderColor3DBase As Color
        Public Property ForeColor As Color
        Public Property ForeColorDisabled As Color
        Public Property BackColorAlpha As Alpha
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property ImageBackground As Image
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
    End Class

    Public Enum Alpha
        Transparent
    End Enum

    Public Enum DefaultableBoolean
        [False]
        [True]
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        Office2007
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum GradientStyle
        Elliptical
        Horizontal
        Vertical
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand
        XPThemed
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum UIElementBorderStyle
        Dotted
        Solid
    End Enum

    Public Enum UIElementButtonStyle
        WindowsXPToolbarButton
    End Enum

    ''' <summary>Reads bound rows straight from a DataSet/DataTable/DataView/BindingSource, without WinForms binding.</summary>
    Friend Module DataHelper

        ''' <summary>The table named by member (case-insensitive) inside source; a BindingSource contributes its own DataSource/DataMember.</summary>
        Friend Function ResolveTable(ByVal source As Object, ByVal member As String) As DataTable
            If TypeOf source Is BindingSource Then
                Dim bs As BindingSource = DirectCast(source, BindingSource)
                Return ResolveTable(bs.DataSource, If(String.IsNullOrEmpty(member), bs.DataMember, member))
            End If
            If TypeOf source Is DataView Then Return DirectCast(source, DataView).Table
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable)
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = DirectCast(source, DataSet)
                For Each t As DataTable In ds.Tables
                    If String.IsNullOrEmpty(member) OrElse String.Equals(t.TableName, member, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
            End If
            Return Nothing
        End Function

        ''' <summary>The live rows of source/member, in table order (none when nothing is bound).</summary>
        Friend Function ReadRows(ByVal source As Object, ByVal member As String) As List(Of DataRow)
            Dim t As DataTable = ResolveTable(source, member)
            If t Is Nothing Then Return New List(Of DataRow)
            Return t.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached).ToList()
        End Function

        ''' <summary>The cell of row under column name (case-insensitive); Nothing for a missing column or DBNull.</summary>
        Friend Function CellOf(ByVal row As DataRow, ByVal column As String) As Object
            If row Is Nothing OrElse String.IsNullOrEmpty(column) OrElse Not row.Table.Columns.Contains(column) Then Return Nothing
            Dim v As Object = row(column)
            Return If(TypeOf v Is DBNull, Nothing, v)
        End Function

    End Module

End Namespace
