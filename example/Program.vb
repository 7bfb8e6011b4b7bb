''' <summary>
''' Prints the tabla and columna values of each row, joined by a space, from f_dtt_document(0) of
''' four classes in turn.
''' </summary>
Module Program

    Sub Main()
        For Each dttDocumento In {camposRequeridosAlqui.f_dtt_document(0), camposRequeridosOC.f_dtt_document(0), camposRequeridosSalida.f_dtt_document(0), camposRequeridosTras.f_dtt_document(0)}
            For Each fila In dttDocumento.Rows
                Console.WriteLine(fila("tabla") & " " & fila("columna"))
            Next
        Next
    End Sub

End Module
