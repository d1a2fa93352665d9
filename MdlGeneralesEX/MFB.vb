''' <summary>
''' What every document form gives DefaultForm.
''' </summary>
Public Interface MFB
    Sub habilitarDeshabilitarCaptura()
    Sub obtenerDocumento(ByVal nid As Integer)
    Function actualizacionDeDocumento() As Boolean
    Sub EnlazarControles()
    Function ValidaCampos() As Integer
End Interface
