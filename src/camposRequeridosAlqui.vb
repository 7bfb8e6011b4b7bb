' Loads the _columnas rows that describe rental documents, using one fixed query through the
' capadatos data layer.
Imports Microsoft.VisualBasic
Imports System.Data
Imports capadatos

Public Class camposRequeridosAlqui

    Public Shared Function f_dtt_document(ByVal tipoDocumento As Integer) As DataTable
        Dim dttResultado = New DataTable

        ' Adds the rows shared by all doc_documento types, interleaved with rental rows by
        ' columna.
        dttResultado = samm_datos.tablas.f_dtt_ejecutarcomando("select * from _columnas where tabla = 'doc_documento.alquiler' OR tabla = 'doc_documento' ORDER BY columna")

        Return dttResultado
    End Function

End Class
