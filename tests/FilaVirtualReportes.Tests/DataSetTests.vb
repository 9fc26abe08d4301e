''' <summary>
''' Builds an empty ds_reportes and checks that its eight tables come in a fixed order. It then adds
''' one row to each table through the generated Add methods, checking that each returns a typed row.
''' After that it checks that FindByid on serviciosLista and serviciosRep gives back the very row
''' added, and that a second row with the same id is rejected with ConstraintException. Finally it
''' checks that the typed schema of serviciosRep is published under the dataset's namespace.
''' </summary>
Public Class DataSetTests

    <Test>
    Public Sub ElDataSetTieneSusOchoTablasConFilasTipadas()
        Dim ds As New ds_reportes()
        Dim nombres = ds.Tables.Cast(Of DataTable).Select(Function(t) t.TableName).ToArray()
        ' EqualTo on arrays compares element by element, so the table order is part of what is
        ' checked.
        Assert.That(nombres, [Is].EqualTo({"atencion", "promDiarioCajero", "promMesCajero", "promDiarioServicio", "promMesServicio", "serviciosLista", "serviciosRep", "ReporteASFI"}))

        Dim atencion = CType(ds.Tables("atencion"), ds_reportes.atencionDataTable)
        Assert.That(atencion.AddatencionRow("Ana", "Caja 1", "Cajas", "A001", "B1", "NO", "15/03/26", "10:00:00", "10:05:00", "10:10:00", "00:05:00", "00:05:00", "00:10:00", "Deposito", "").operador, [Is].EqualTo("Ana"))
        Assert.That(CType(ds.Tables("promDiarioCajero"), ds_reportes.promDiarioCajeroDataTable).AddpromDiarioCajeroRow("Ana", "15/03/26", 5, 9, 12), [Is].InstanceOf(Of ds_reportes.promDiarioCajeroRow))
        Assert.That(CType(ds.Tables("promMesCajero"), ds_reportes.promMesCajeroDataTable).AddpromMesCajeroRow("Ana", "03/26", 5, 9, 12), [Is].InstanceOf(Of ds_reportes.promMesCajeroRow))
        Assert.That(CType(ds.Tables("promDiarioServicio"), ds_reportes.promDiarioServicioDataTable).AddpromDiarioServicioRow("Cajas", "15/03/26", 5, 9, 12), [Is].InstanceOf(Of ds_reportes.promDiarioServicioRow))
        Assert.That(CType(ds.Tables("promMesServicio"), ds_reportes.promMesServicioDataTable).AddpromMesServicioRow("Cajas", "03/26", 5, 9, 12), [Is].InstanceOf(Of ds_reportes.promMesServicioRow))
        Assert.That(CType(ds.Tables("ReporteASFI"), ds_reportes.ReporteASFIDataTable).AddReporteASFIRow("1", "31/03/26", "P1", #3/15/2026#, "Oficina", 10, 9, 1), [Is].InstanceOf(Of ds_reportes.ReporteASFIRow))
        Dim servicio = ds.serviciosLista.AddserviciosListaRow("S1", "Cajas", 3, #3/15/2026#)
        Dim incluido = ds.serviciosRep.AddserviciosRepRow("Cajas", "S1")
        Assert.That(ds.serviciosLista.FindByid("S1"), [Is].SameAs(servicio))
        Assert.That(ds.serviciosRep.FindByid("S1"), [Is].SameAs(incluido))
        ' The eight calls above added exactly one row to each table.
        Assert.That(ds.Tables.Cast(Of DataTable).All(Function(t) t.Rows.Count = 1))

        Assert.Throws(Of ConstraintException)(Sub() ds.serviciosLista.AddserviciosListaRow("S1", "Otro", 0, #3/15/2026#))
        ' The id is the second argument here, as FindByid("S1") above shows, so reusing S1 with a
        ' new first value still breaks the key.
        Assert.Throws(Of ConstraintException)(Sub() ds.serviciosRep.AddserviciosRepRow("Otro", "S1"))

        Dim esquemas As New Global.System.Xml.Schema.XmlSchemaSet()
        ' GetTypedTableSchema adds the dataset's schema to the set, which is why the namespace
        ' test below passes for a single table.
        ds_reportes.serviciosRepDataTable.GetTypedTableSchema(esquemas)
        Assert.That(esquemas.Contains("http://tempuri.org/ds_reportes.xsd"))
    End Sub

End Class
