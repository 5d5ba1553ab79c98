Public Class Utilidades

    ''' <summary>
    ''' Shows the rows of ds (numero, texto and the four answers) in the grid as its own rows, so
    ''' that answering never changes the points held in ds. Earlier rows are replaced.
    ''' </summary>
    Public Shared Sub rellenaGrid(ByVal grid As DataGridView, ByVal ds As DataSet)
        grid.Rows.Clear()
        For Each fila As DataRow In ds.Tables(0).Rows
            grid.Rows.Add(fila("numero"), fila("texto"), False, False, False, False)
        Next
    End Sub

    ''' <summary>
    ''' Unticks every answer cell, columns 2 to 5.
    ''' </summary>
    Public Shared Sub desactivaChecks(ByVal grid As DataGridView)
        For Each fila As DataGridViewRow In grid.Rows
            For columna As Integer = 2 To 5
                fila.Cells(columna).Value = False
            Next
        Next
    End Sub
End Class
