<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigReporteAsfi
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConfigReporteAsfi))
        Me.ListaServicios = New System.Windows.Forms.ListBox()
        Me.ServiciosListaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsreportesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_reportes = New FilaVirtual_Reportes.ds_reportes()
        Me.ServiciosListaTableAdapter = New FilaVirtual_Reportes.ds_reportesTableAdapters.serviciosListaTableAdapter()
        Me.ListaSeleccionados = New System.Windows.Forms.ListBox()
        Me.ServiciosRepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServiciosRepTableAdapter = New FilaVirtual_Reportes.ds_reportesTableAdapters.serviciosRepTableAdapter()
        Me.C1Button1 = New C1.Win.C1Input.C1Button()
        Me.C1Button2 = New C1.Win.C1Input.C1Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ServiciosListaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsreportesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_reportes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServiciosRepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Button1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Button2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListaServicios
        '
        Me.ListaServicios.DataSource = Me.ServiciosListaBindingSource
        Me.ListaServicios.DisplayMember = "descripcion"
        Me.ListaServicios.FormattingEnabled = True
        Me.ListaServicios.ItemHeight = 20
        Me.ListaServicios.Location = New System.Drawing.Point(12, 101)
        Me.ListaServicios.Name = "ListaServicios"
        Me.ListaServicios.Size = New System.Drawing.Size(246, 344)
        Me.ListaServicios.TabIndex = 0
        Me.ListaServicios.ValueMember = "id"
        '
        'ServiciosListaBindingSource
        '
        Me.ServiciosListaBindingSource.DataMember = "serviciosLista"
        Me.ServiciosListaBindingSource.DataSource = Me.Ds_reportes
        '
        'DsreportesBindingSource
        '
        Me.DsreportesBindingSource.DataSource = Me.Ds_reportes
        Me.DsreportesBindingSource.Position = 0
        '
        'Ds_reportes
        '
        Me.Ds_reportes.DataSetName = "ds_reportes"
        Me.Ds_reportes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ServiciosListaTableAdapter
        '
        Me.ServiciosListaTableAdapter.ClearBeforeFill = True
        '
        'ListaSeleccionados
        '
        Me.ListaSeleccionados.DataSource = Me.ServiciosRepBindingSource
        Me.ListaSeleccionados.DisplayMember = "descripcion"
        Me.ListaSeleccionados.FormattingEnabled = True
        Me.ListaSeleccionados.ItemHeight = 20
        Me.ListaSeleccionados.Location = New System.Drawing.Point(381, 101)
        Me.ListaSeleccionados.Name = "ListaSeleccionados"
        Me.ListaSeleccionados.Size = New System.Drawing.Size(243, 344)
        Me.ListaSeleccionados.TabIndex = 1
        Me.ListaSeleccionados.ValueMember = "id"
        '
        'ServiciosRepBindingSource
        '
        Me.ServiciosRepBindingSource.DataMember = "serviciosRep"
        Me.ServiciosRepBindingSource.DataSource = Me.Ds_reportes
        '
        'ServiciosRepTableAdapter
        '
        Me.ServiciosRepTableAdapter.ClearBeforeFill = True
        '
        'C1Button1
        '
        Me.C1Button1.Image = My.Resources.Resources._next
        Me.C1Button1.Location = New System.Drawing.Point(274, 231)
        Me.C1Button1.Name = "C1Button1"
        Me.C1Button1.Size = New System.Drawing.Size(90, 45)
        Me.C1Button1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.C1Button1, "Agregar al reporte")
        Me.C1Button1.UseVisualStyleBackColor = True
        Me.C1Button1.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.C1Button1.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'C1Button2
        '
        Me.C1Button2.Image = My.Resources.Resources.back
        Me.C1Button2.Location = New System.Drawing.Point(274, 282)
        Me.C1Button2.Name = "C1Button2"
        Me.C1Button2.Size = New System.Drawing.Size(90, 45)
        Me.C1Button2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.C1Button2, "Quitar del reporte")
        Me.C1Button2.UseVisualStyleBackColor = True
        Me.C1Button2.VisualStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        Me.C1Button2.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2007Silver
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(517, 40)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Seleccione los servicios que desea incluir en el reporte." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esta configuración es" & _
            " permanente y se reflejara en sus futuros reportes."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Location = New System.Drawing.Point(37, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 20)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Servicios del sistema"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Location = New System.Drawing.Point(454, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Servicios incluidos"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'ConfigReporteAsfi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 458)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.C1Button2)
        Me.Controls.Add(Me.C1Button1)
        Me.Controls.Add(Me.ListaSeleccionados)
        Me.Controls.Add(Me.ListaServicios)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ConfigReporteAsfi"
        Me.Text = "Configurar Reporte ASFI"
        CType(Me.ServiciosListaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsreportesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_reportes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServiciosRepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Button1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Button2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListaServicios As System.Windows.Forms.ListBox
    Friend WithEvents DsreportesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_reportes As FilaVirtual_Reportes.ds_reportes
    Friend WithEvents ServiciosListaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiciosListaTableAdapter As FilaVirtual_Reportes.ds_reportesTableAdapters.serviciosListaTableAdapter
    Friend WithEvents ListaSeleccionados As System.Windows.Forms.ListBox
    Friend WithEvents ServiciosRepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiciosRepTableAdapter As FilaVirtual_Reportes.ds_reportesTableAdapters.serviciosRepTableAdapter
    Friend WithEvents C1Button1 As C1.Win.C1Input.C1Button
    Friend WithEvents C1Button2 As C1.Win.C1Input.C1Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
