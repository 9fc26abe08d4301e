Imports FilaVirtual_Reportes.ds_reportesTableAdapters

''' <summary>
''' Before each test the tables are emptied and one person, one post and four tickets are seeded.
''' The tests read these back through atencionTableAdapter.
''' </summary>
Public Class AtencionTests

    <SetUp>
    Public Sub Preparar()
        Vaciar()
        Ejecutar("INSERT INTO personas (id, nombre) VALUES (1, 'Ana Rojas')")
        Ejecutar("INSERT INTO puestos (id, nombre) VALUES (7, 'Caja 3')")
        ' The expected times come from these stamps: 09:58:10 to 10:05:40 is 00:07:30, then to
        ' 10:20:00 is 00:14:20, so 00:21:50 in all.
        Ticket("A001", Nothing, #3/15/2026 9:58:10 AM#, #3/15/2026 10:05:40 AM#, #3/15/2026 10:20:00 AM#)
        ' This ticket crosses midnight, yet the expected times stay positive: 00:02:00 from
        ' 23:59:30 to 00:01:30, and 01:01:30 in all.
        Ticket("A002", False, #3/16/2026 11:00:00 PM#, #3/16/2026 11:59:30 PM#, #3/17/2026 12:01:30 AM#)
        ' The ticket is never attended, so every time after the emission is expected as a dash.
        Ticket("A003", True, #3/16/2026 4:00:00 PM#, Nothing, Nothing)
        ' Emitted on 20 March, outside the 15 to 17 March range, so only the Fill test sees it.
        Ticket("A004", Nothing, #3/20/2026 8:00:00 AM#, #3/20/2026 8:01:00 AM#, #3/20/2026 8:02:00 AM#)
    End Sub

    Private Sub Ticket(numero As String, descartado As Object, emitido As Date, atendido As Object, finalizado As Object)
        Ejecutar("INSERT INTO tickets (nroticket, servicio, operacion, boton, descartado, emitido, atendido, finalizado, idpersona, idpuesto, datocliente) " &
                 "VALUES (@p0, 'Cajas', 'Deposito', 'B1', @p1, @p2, @p3, @p4, 1, 7, @p5)", numero, descartado, emitido, atendido, finalizado, "cliente " & numero)
    End Sub

    Private Function Campos(fila As ds_reportes.atencionRow) As String
        ' DBNull is shown as a dash so that a whole row compares as one pipe-joined string.
        Return String.Join("|", fila.ItemArray.Select(Function(v) If(TypeOf v Is DBNull, "-", CStr(v))))
    End Function

    <Test>
    Public Sub DevuelveLosTicketsEmitidosEnElRango()
        Dim tabla = New atencionTableAdapter().GetData(#3/15/2026#, #3/17/2026#)
        Assert.That(tabla.Select(Function(f) Campos(f)), [Is].EquivalentTo({
            "Ana Rojas|Caja 3|Cajas|A001|B1|NO|15/03/26|09:58:10|10:05:40|10:20:00|00:07:30|00:14:20|00:21:50|Deposito|cliente A001",
            "Ana Rojas|Caja 3|Cajas|A002|B1|SI|16/03/26|23:00:00|23:59:30|00:01:30|00:59:30|00:02:00|01:01:30|Deposito|cliente A002",
            "Ana Rojas|Caja 3|Cajas|A003|B1|NO|16/03/26|16:00:00|-|-|-|-|-|Deposito|cliente A003"}))
    End Sub

    <Test>
    Public Sub FillReemplazaLasFilasYSinFechasNoDevuelveNada()
        Dim adaptador As New atencionTableAdapter()
        Dim tabla As New ds_reportes.atencionDataTable()
        Assert.That(adaptador.Fill(tabla, #3/20/2026#, #3/21/2026#), [Is].EqualTo(1))
        ' A second Fill over the same range still leaves a single row, not two.
        Assert.That(adaptador.Fill(tabla, #3/20/2026#, #3/21/2026#), [Is].EqualTo(1))
        Assert.That(tabla.Single().ticket, [Is].EqualTo("A004"))
        Assert.That(adaptador.Fill(tabla, Nothing, Nothing), [Is].EqualTo(0))
        Assert.That(tabla.Count, [Is].EqualTo(0))
    End Sub

End Class
