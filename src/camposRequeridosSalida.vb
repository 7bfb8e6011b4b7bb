' Loads the _columnas rows that describe salida documents, using one fixed query through the
' capadatos data layer.
Imports Microsoft.VisualBasic
Imports System.Data
Imports capadatos

Public Class camposRequeridosSalida

    Public Shared Function f_dtt_document(ByVal tipoDocumento As Integer) As DataTable
        Dim dttResultado = New DataTable

        ' Returns the salida-specific rows together with the doc_documento rows, ordered by
        ' columna.
        dttResultado = samm_datos.tablas.f_dtt_ejecutarcomando("select * from _columnas where tabla = 'doc_documento.salida' OR tabla = 'doc_documento' ORDER BY columna")

        Return dttResultado
    End Function

End Class
