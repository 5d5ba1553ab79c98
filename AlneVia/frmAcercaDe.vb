Public Class frmAcercaDe

    ''' <summary>
    ''' The texts come from the assembly's information (Product, Version and Copyright in the project).
    ''' </summary>
    Private Sub frmAcercaDe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProducto.Text = My.Application.Info.ProductName
        lblVersion.Text = "Versión " & My.Application.Info.Version.ToString
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub
End Class
