''' <summary>
''' xUnit builds a new instance for each test, so the constructor empties _columnas and reloads its
''' five rows before every fact. Each fact calls f_dtt_document(0) on one class. p_comprobar turns
''' each returned row into "tabla columna" and compares the result with the expected strings,
''' element by element and in order. Every expectation holds the doc_documento row plus that class's
''' own sub-table row, in the order each test gives.
''' </summary>
Public Class camposRequeridosPruebas

    Public Sub New()
        samm_datos.tablas.f_dtt_ejecutarcomando("delete from _columnas; insert into _columnas values ('doc_documento', 'm'), ('doc_documento.alquiler', 'a'), ('doc_documento.ordenCompra', 'z'), ('doc_documento.salida', 'n'), ('doc_documento.traslado', 'b')")
    End Sub

    Private Shared Sub p_comprobar(ByVal dttResultado As DataTable, ByVal ParamArray esperado() As String)
        Assert.Equal(esperado, dttResultado.Rows.Cast(Of DataRow).Select(Function(fila) fila("tabla") & " " & fila("columna")))
    End Sub

    <Fact> Public Sub Alqui()
        p_comprobar(camposRequeridosAlqui.f_dtt_document(0), "doc_documento.alquiler a", "doc_documento m")
    End Sub

    <Fact> Public Sub OC()
        p_comprobar(camposRequeridosOC.f_dtt_document(0), "doc_documento m", "doc_documento.ordenCompra z")
    End Sub

    <Fact> Public Sub Salida()
        p_comprobar(camposRequeridosSalida.f_dtt_document(0), "doc_documento m", "doc_documento.salida n")
    End Sub

    <Fact> Public Sub Tras()
        p_comprobar(camposRequeridosTras.f_dtt_document(0), "doc_documento.traslado b", "doc_documento m")
    End Sub

End Class
