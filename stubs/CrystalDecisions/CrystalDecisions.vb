' Stand-in for the Crystal Reports engine and viewer used by the plug-in: small working replacement, not the vendor's library.
' It renders nothing: a report keeps the parameter values it is given, and the viewer lists them.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report: placeholder sections and parameter fields, plus the parameter values set on it.</summary>
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition

        ''' <summary>Keeps val under name (case-insensitive; a later value replaces an earlier one).</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            _values(name) = val
        End Sub

        ''' <summary>The values given to SetParameterValue, by name (case-insensitive), in the order first set.</summary>
        Public ReadOnly Property ParameterValues As IReadOnlyDictionary(Of String, Object)
            Get
                Return _values
            End Get
        End Property
    End Class

    ''' <summary>Base of the generated strongly-typed reports.</summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String
    End Class

    Public Class Section
    End Class

    Public Class ReportDefinition
        ''' <summary>Placeholders, enough for the generated report classes.</summary>
        Public ReadOnly Property Sections As Section() = Enumerable.Range(0, 6).Select(Function(i) New Section).ToArray()
    End Class

    Public Class DataDefinition
        ''' <summary>Placeholders, enough for the generated report classes.</summary>
        Public ReadOnly Property ParameterFields As [Shared].IParameterField() = Enumerable.Range(0, 14).Select(Function(i) CType(New ParameterField, [Shared].IParameterField)).ToArray()

        Private Class ParameterField
            Implements [Shared].IParameterField
        End Class
    End Class

End Namespace

Namespace Global.CrystalDecisions.[Shared]

    Public Interface IParameterField
    End Interface

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace Global.CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function CreateReport() As CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As [Shared].RequestContext) As String
        Property IsCacheable As Boolean
        Property CacheTimeOut As TimeSpan
        Property ShareDBLogonInfo As Boolean
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(15)
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ''' <summary>Shows a ReportDocument's parameters as a two-column list (name, value).</summary>
    Public Class CrystalReportViewer
        Inherits ListView

        Private _source As Object

        Public Sub New()
            View = View.Details
            FullRowSelect = True
            Columns.Add("Parámetro", 180)
            Columns.Add("Valor", 360)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal v As Object)
                _source = v
                Items.Clear()
                Dim report As CrystalReports.Engine.ReportDocument = TryCast(v, CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then Return
                For Each p As KeyValuePair(Of String, Object) In report.ParameterValues
                    Items.Add(New ListViewItem({p.Key, Convert.ToString(p.Value)}))
                Next
            End Set
        End Property
    End Class

End Namespace
