Imports System.Data.SqlClient

' Puts the rows that each test needs into the database, through the SQL Server stand-in.
Module BaseDeDatos

    Public Sub Ejecutar(sql As String, ParamArray valores() As Object)
        Using conexion As New SqlConnection(FilaVirtual_Reportes.My.MySettings.Default.colavirtualConnectionString), comando As New SqlCommand(sql, conexion)
            For i = 0 To valores.Length - 1
                ' Nothing is turned into DBNull so that the value reaches the database as NULL.
                comando.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
            Next
            conexion.Open()
            comando.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Vaciar()
        ' Clears every table the tests seed, in one batch.
        Ejecutar("DELETE FROM serviciosRep; DELETE FROM servicios; DELETE FROM tickets; DELETE FROM personas; DELETE FROM puestos")
    End Sub

    Public Sub Servicios(ParamArray ids() As String)
        For Each id In ids
            ' Every service gets ticket 1 and the same date, so only the id and the description
            ' differ.
            Ejecutar("INSERT INTO servicios (id, descripcion, ticket, fecha) VALUES (@p0, @p1, 1, @p2)", id, "Servicio " & id, #3/1/2026#)
        Next
    End Sub

End Module
