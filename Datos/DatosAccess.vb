''' <summary>
''' Profile chart coordinates and the quality-of-life index, read from dsCoordenadas.xml and
''' dsResultados.xml beside the program.
''' </summary>
Public Class DatosAccess
    Private Shared carpeta As String = AppDomain.CurrentDomain.BaseDirectory
    Private coordenadas As dsCoordenadas = leerCoordenadas()

    Private Shared Function leerCoordenadas() As dsCoordenadas
        Dim ds As New dsCoordenadas
        ds.ReadXml(carpeta & "dsCoordenadas.xml")
        Return ds
    End Function

    ''' <summary>
    ''' The x of a dimension: the rows of coordenadas_x follow BE RI BM DP BF AU IS DR.
    ''' </summary>
    Public Function getCoordenadaX(ByVal dimension As String) As Integer
        Dim dimensiones() As String = {"BE", "RI", "BM", "DP", "BF", "AU", "IS", "DR"}
        Return coordenadas.coordenadas_x(Array.IndexOf(dimensiones, dimension)).coordenada
    End Function

    Public Function getCoordenadaY(ByVal pestandar As Integer) As Integer
        Return CType(coordenadas.coordenadas_y.Select("valor = " & pestandar)(0), dsCoordenadas.coordenadas_yRow).coordenada
    End Function

    Public Shared Function getFilaCV(ByVal indice As Integer) As Integer
        Return CType(leerCoordenadas().indice_cv.Select("indice = " & indice)(0), dsCoordenadas.indice_cvRow).fila
    End Function

    ''' <summary>
    ''' "icv;percentil" of the sum of the eight standard scores.
    ''' </summary>
    Public Shared Function getIndiceCV_Percentil(ByVal total As Integer) As String
        Dim ds As New dsResultados
        ds.ReadXml(carpeta & "dsResultados.xml")
        Dim fila As dsResultados.anexo2Row = CType(ds.anexo2.Select("total = " & total)(0), dsResultados.anexo2Row)
        Return fila.icv & ";" & fila.percentil
    End Function
End Class
