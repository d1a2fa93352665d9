''' <summary>
''' Shows a document's report.
''' </summary>
Public Class FormaDeImpresion
    Inherits Form

    ''' <summary>
    ''' It is public, so callers reach the viewer directly. Dock Fill keeps it filling the client
    ''' area when the form is resized.
    ''' </summary>
    Public CrystalReportViewer1 As New CrystalDecisions.Windows.Forms.CrystalReportViewer With {.Dock = DockStyle.Fill}

    Public Sub New()
        Me.Text = "Impresión"
        Me.ClientSize = New Size(640, 480)
        Me.Controls.Add(CrystalReportViewer1)
    End Sub

End Class
