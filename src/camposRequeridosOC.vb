' Loads the _columnas rows that describe purchase-order documents, using one fixed query through
' the capadatos data layer.
Imports Microsoft.VisualBasic
Imports System.Data
Imports capadatos

Public Class camposRequeridosOC

    Public Shared Function f_dtt_document(ByVal tipoDocumento As Integer) As DataTable
        Dim dttResultado = New DataTable

        ' The OR also returns the rows common to doc_documento, and the result is sorted by
        ' columna.
        dttResultado = samm_datos.tablas.f_dtt_ejecutarcomando("select * from _columnas where tabla = 'doc_documento.ordenCompra' OR tabla = 'doc_documento' ORDER BY columna")

        Return dttResultado
    End Function

End Class
