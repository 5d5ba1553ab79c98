<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInforme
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInforme))
        Me.imagenesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsImagen = New AlneVia.dsImagen
        Me.seccion1aBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsResultados = New AlneVia.dsResultados
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.imagenesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seccion1aBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsResultados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imagenesBindingSource
        '
        Me.imagenesBindingSource.DataMember = "imagenes"
        Me.imagenesBindingSource.DataSource = Me.dsImagen
        '
        'dsImagen
        '
        Me.dsImagen.DataSetName = "dsImagen"
        Me.dsImagen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'seccion1aBindingSource
        '
        Me.seccion1aBindingSource.DataMember = "seccion1a"
        Me.seccion1aBindingSource.DataSource = Me.dsResultados
        '
        'dsResultados
        '
        Me.dsResultados.DataSetName = "dsResultados"
        Me.dsResultados.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsImagen_imagenes"
        ReportDataSource1.Value = Me.imagenesBindingSource
        ReportDataSource2.Name = "dsResultados_seccion1a"
        ReportDataSource2.Value = Me.seccion1aBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "AlneVia.Resultados.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(678, 411)
        Me.ReportViewer1.TabIndex = 1
        '
        'frmInforme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(678, 411)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInforme"
        Me.Text = "Informe de Calidad de Vida"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.imagenesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seccion1aBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsResultados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents imagenesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsImagen As AlneVia.dsImagen
    Friend WithEvents seccion1aBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsResultados As AlneVia.dsResultados
End Class
