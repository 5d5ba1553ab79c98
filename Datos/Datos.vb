''' <summary>
''' Access to the scale database: items, dimension names, answer headings and norm tables.
''' </summary>
Public Class Datos
    Private conexion As OleDb.OleDbConnection

    Public Sub New(ByVal ruta As String)
        conexion = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & ruta)
    End Sub

    Public Function conectar() As Boolean
        Try
            conexion.Open()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function getDatos(ByVal comando As OleDb.OleDbCommand) As DataSet
        Dim ds As New DataSet
        comando.Connection = conexion
        Dim da As New OleDb.OleDbDataAdapter(comando)
        da.Fill(ds)
        Return ds
    End Function

    ''' <summary>
    ''' The eight dimension names, in tab order, in column "nombre". "es" is Spanish, any other
    ''' value Catalan.
    ''' </summary>
    Public Function getItems(ByVal idioma As String) As DataSet
        If idioma = "es" Then
            Return getDatos(New OleDb.OleDbCommand("SELECT nombre FROM categorias ORDER BY idcategoria"))
        Else
            Return getDatos(New OleDb.OleDbCommand("SELECT nombrecat AS nombre FROM categorias ORDER BY idcategoria"))
        End If
    End Function

    ''' <summary>
    ''' The four answers in column order, with "abreviatura" and "nombre".
    ''' </summary>
    Public Function getCabeceraGrids(ByVal idioma As String) As DataSet
        If idioma = "es" Then
            Return getDatos(New OleDb.OleDbCommand("SELECT abreviatura, nombre FROM respuestas ORDER BY idrespuesta"))
        Else
            Return getDatos(New OleDb.OleDbCommand("SELECT abreviaturacat AS abreviatura, nombrecat AS nombre FROM respuestas ORDER BY idrespuesta"))
        End If
    End Function

    ''' <summary>
    ''' "pestandar;percentil" of the raw score pdt of a dimension in the norm group baremo (a to d).
    ''' </summary>
    Public Function getBaremo(ByVal baremo As String, ByVal pdt As String, ByVal dimension As String) As String
        Dim comando As New OleDb.OleDbCommand("SELECT pestandar, percentil FROM baremos WHERE baremo=@baremo AND pdt=@pdt AND dimension=@dimension")
        comando.Parameters.Add("@baremo", OleDb.OleDbType.VarChar)
        comando.Parameters("@baremo").Value = baremo
        comando.Parameters.Add("@pdt", OleDb.OleDbType.Integer)
        comando.Parameters("@pdt").Value = pdt
        comando.Parameters.Add("@dimension", OleDb.OleDbType.VarChar)
        comando.Parameters("@dimension").Value = dimension
        Dim fila As DataRow = getDatos(comando).Tables(0).Rows(0)
        Return fila("pestandar").ToString & ";" & fila("percentil").ToString
    End Function
End Class
