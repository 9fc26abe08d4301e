' Moves services between two bound lists: each button click runs a query on the shared adapter
' with the selected list value, then reloads both lists so they show the database state.
Imports FilaVirtual_Reportes.ds_reportesTableAdapters


Public Class ConfigReporteAsfi
    Dim daServicios As New ds_reportesTableAdapters.QueriesTableAdapter

    Private Sub ConfigReporteAsfi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        actualizarlistas()
    End Sub

    ''' <summary>
    ''' Refills both tables from the database; it runs on load and after every insert or delete, so
    ''' neither list keeps stale rows.
    ''' </summary>
    Private Sub actualizarlistas()
        ServiciosRepTableAdapter.Fill(Ds_reportes.serviciosRep)
        ServiciosListaTableAdapter.Fill(Ds_reportes.serviciosLista)
    End Sub

    Private Sub C1Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles C1Button1.Click
        daServicios.InsertServicioRepASFI(CStr(ListaServicios.SelectedValue))
        actualizarlistas()
    End Sub

    Private Sub C1Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles C1Button2.Click
        daServicios.DeleteServicioRepASFI(CStr(ListaSeleccionados.SelectedValue))
        actualizarlistas()
    End Sub
End Class
