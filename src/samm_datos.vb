Namespace capadatos.samm_datos

    Public Class tablas

        ''' <summary>
        ''' Runs the SQL text against PostgreSQL through Npgsql and returns the rows it yields in a
        ''' new table.
        ''' </summary>
        Public Shared Function f_dtt_ejecutarcomando(ByVal comando As String) As DataTable
            Dim dttResultado = New DataTable
            ' The connection string is read from the SAMM_CONEXION environment variable on every
            ' call.
            Dim adpDatos = New Npgsql.NpgsqlDataAdapter(comando, Environment.GetEnvironmentVariable("SAMM_CONEXION"))
            adpDatos.Fill(dttResultado)
            Return dttResultado
        End Function

    End Class

End Namespace
