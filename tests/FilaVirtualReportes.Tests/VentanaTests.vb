Imports System.Data.SqlClient
Imports FilaVirtual_Reportes.ds_reportesTableAdapters

''' <summary>
''' Each test opens a fresh ConfigReporteAsfi over three services, of which only PLA is already in
''' serviciosRep, and Cerrar closes it afterwards.
''' </summary>
Public Class VentanaTests

    Private ventana As ConfigReporteAsfi

    <SetUp>
    Public Sub Preparar()
        Vaciar()
        ' The en dash in CRE–1 makes one id non-ASCII text on its way to the database and back.
        Servicios("CAJ", "PLA", "CRE–1")
        Ejecutar("INSERT INTO serviciosRep (id) VALUES ('PLA')")
        ventana = New ConfigReporteAsfi()
        ventana.Show()
    End Sub

    <TearDown>
    Public Sub Cerrar()
        ventana.Close()
    End Sub

    Private Function Ids(lista As ListBox) As String()
        ' The list items are DataRowView, so each list is bound to a data table, and the ids are
        ' read from its id column.
        Return lista.Items.Cast(Of DataRowView).Select(Function(v) CStr(v("id"))).ToArray()
    End Function

    Private Function IdsIncluidos() As String()
        Dim tabla As New DataTable()
        ' Reads the database directly, so it shows what the form saved, apart from its lists.
        ' Ordering by id puts CRE–1 before PLA for EqualTo.
        Using adaptador As New SqlDataAdapter("SELECT id FROM serviciosRep ORDER BY id", FilaVirtual_Reportes.My.MySettings.Default.colavirtualConnectionString)
            adaptador.Fill(tabla)
        End Using
        Return tabla.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("id"))).ToArray()
    End Function

    <Test>
    Public Sub AlAbrirMuestraLosServiciosYLosIncluidos()
        Assert.That(ventana.Text, [Is].EqualTo("Configurar Reporte ASFI"))
        Assert.That(Ids(ventana.ListaServicios), [Is].EquivalentTo({"CAJ", "PLA", "CRE–1"}))
        Assert.That(Ids(ventana.ListaSeleccionados), [Is].EqualTo({"PLA"}))
        ' The list shows the description, "Servicio PLA", while SelectedValue elsewhere is set by
        ' id.
        Assert.That(ventana.ListaSeleccionados.Text, [Is].EqualTo("Servicio PLA"))
    End Sub

    <Test>
    Public Sub AgregarGuardaElServicioYLoMuestraALaDerecha()
        ventana.ListaServicios.SelectedValue = "CRE–1"
        ventana.C1Button1.PerformClick()
        Assert.That(IdsIncluidos(), [Is].EqualTo({"CRE–1", "PLA"}))
        Assert.That(Ids(ventana.ListaSeleccionados), [Is].EquivalentTo({"CRE–1", "PLA"}))
        ' Adding a service does not remove it from the left-hand list.
        Assert.That(Ids(ventana.ListaServicios), [Is].EquivalentTo({"CAJ", "PLA", "CRE–1"}))

        ' With no selection, a click changes nothing in the database.
        ventana.ListaServicios.SelectedIndex = -1
        ventana.C1Button1.PerformClick()
        Assert.That(IdsIncluidos(), [Is].EqualTo({"CRE–1", "PLA"}))
    End Sub

    <Test>
    Public Sub QuitarBorraElServicioDeLaBaseYDeLaDerecha()
        ventana.ListaSeleccionados.SelectedValue = "PLA"
        ventana.C1Button2.PerformClick()
        Assert.That(IdsIncluidos(), [Is].Empty)
        Assert.That(ventana.ListaSeleccionados.Items.Count, [Is].EqualTo(0))

        ' A second click with the right-hand list empty changes nothing.
        ventana.C1Button2.PerformClick()
        Assert.That(IdsIncluidos(), [Is].Empty)
        Assert.That(Ids(ventana.ListaServicios), [Is].EquivalentTo({"CAJ", "PLA", "CRE–1"}))
    End Sub

    <Test>
    Public Sub AgregarUnServicioYaIncluidoNoLoRepite()
        Dim consultas As New QueriesTableAdapter()
        ' Each query returns the number of rows it affected: 1 the first time, then 0 for a
        ' service already included or already removed.
        Assert.That(consultas.InsertServicioRepASFI("CAJ"), [Is].EqualTo(1))
        Assert.That(consultas.InsertServicioRepASFI("CAJ"), [Is].EqualTo(0))
        Assert.That(consultas.DeleteServicioRepASFI("CAJ"), [Is].EqualTo(1))
        Assert.That(consultas.DeleteServicioRepASFI("CAJ"), [Is].EqualTo(0))
        Assert.That(IdsIncluidos(), [Is].EqualTo({"PLA"}))
    End Sub

End Class
