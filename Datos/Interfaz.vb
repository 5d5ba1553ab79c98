''' <summary>
''' Answer handling in the dimension grids: answer cells are columns 2 to 5 and hold True/False.
''' </summary>
Public Class Interfaz

    ''' <summary>
    ''' Ticks the answer in columna and unticks the row's other answers.
    ''' </summary>
    Public Shared Sub unoActivo(ByVal grid As DataGridView, ByVal fila As Integer, ByVal columna As Integer)
        For n As Integer = 2 To 5
            grid.Rows(fila).Cells(n).Value = (n = columna)
        Next
    End Sub

    ''' <summary>
    ''' Sum over the rows of the points in ds of each ticked answer; ds holds the points at the
    ''' same column indexes as the grid.
    ''' </summary>
    Public Shared Function getPuntuacionDirecta(ByVal ds As DataSet, ByVal grid As DataGridView) As Integer
        Dim total As Integer = 0
        For fila As Integer = 0 To grid.Rows.Count - 1
            For columna As Integer = 2 To 5
                If grid.Rows(fila).Cells(columna).Value = True Then
                    total = total + CInt(ds.Tables(0).Rows(fila)(columna))
                End If
            Next
        Next
        Return total
    End Function
End Class
