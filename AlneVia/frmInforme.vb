' Displays the local report built from a calculation. The constructor keeps the parameters, chart
' image and results passed in. The Load handler then binds seccion1a, stores the image as BMP
' bytes in row 0 of dsImagen, applies the parameters and renders the report at 100% in print
' layout.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Public Class frmInforme
    Dim imagen As Image
    Dim ds As dsResultados
    Dim parametros() As ReportParameter
    Public Sub New(ByVal parametros() As ReportParameter, _
                   ByVal imagen As Image, ByVal ds As dsResultados)
        MyBase.New()
        InitializeComponent()
        Me.imagen = imagen
        Me.ds = ds
        Me.parametros = parametros

    End Sub

    Private Sub frmInforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        seccion1aBindingSource.DataSource = ds.seccion1a
        dsImagen.imagenes.AddimagenesRow(dsImagen.imagenes.NewimagenesRow())
        Dim ms As New System.IO.MemoryStream
        imagen.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        dsImagen.imagenes(0).imagen = ms.ToArray()

        ' Parameters are set before RefreshReport so that the first render already uses them.
        Me.ReportViewer1.LocalReport.SetParameters(parametros)
        Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        Me.ReportViewer1.ZoomMode = ZoomMode.Percent
        Me.ReportViewer1.ZoomPercent = 100

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
