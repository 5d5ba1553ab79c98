' Builds the Calvolor scale form from an Access database named calvolor.accdb, located in the
' executable's folder, in Spanish or the other language. Each constructor connects first and only
' calls nuevaEscala once the connection succeeds. nuevaEscala runs one parameterised query per
' item category, filling eight grids (ds1 to ds8 into grdFicha1 to grdFicha8). It then takes the
' tab captions, grid column headers and results-grid headings from the database or from fixed
' strings for the chosen language.
Imports Datos.Datos
Imports Datos.Interfaz
Imports Datos.Utilidades
Imports System.Reflection

Partial Public Class frmCalvolor
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        fi = New IO.FileInfo(Assembly.GetExecutingAssembly().Location)
        ' The database path is built from the folder of the running assembly, so the .accdb file
        ' must sit beside the executable.
        bbdd = New Datos.Datos(fi.DirectoryName & "\calvolor.accdb")
        ' If the connection fails, only a message is shown: no grids are filled and idiomafrm
        ' keeps its previous value.
        If Not (bbdd.conectar()) Then
            MessageBox.Show("Error al conectar con la base de datos")
        Else
            ' Loads the items and headers in Spanish; the fixed captions set below then replace
            ' the designer texts.
            nuevaEscala("es")
            idiomafrm = "es"

            If idiomafrm = "cat" Then
                NuevaEscalaToolStripMenuItem.Text = "Nova escala"
                TabControl1.TabPages(8).Text = "Resultats"
                tabResultados.TabPages(0).Text = "Resultats"
                tabResultados.TabPages(1).Text = "Perfil de qualitat de vida"
            Else
                Me.Text = "Escala Calvolor (versión en castellano)"
                NuevaEscalaToolStripMenuItem.Text = "Nueva escala"
                TabControl1.TabPages(8).Text = "Resultados"
                tabResultados.TabPages(0).Text = "Resultados"
                tabResultados.TabPages(1).Text = "Perfil de Calidad de Vida"
                rbA.Text = "Baremo A"
                rbB.Text = "Baremo B"
                rbC.Text = "Baremo C"
                rbD.Text = "Baremo D"
                lblPuntuacionEstandarTotal.Text = "Puntuación Estándard TOTAL (suma)"
                lblIndiceDeCalidadDeVida.Text = "Índice de la Calidad de Vida"
                lblPercentilDelIndiceDeCalidadDeVida.Text = "Percentil del Índice de la Calidad de Vida"
            End If
        End If
        ' Keeps a cloned copy of the profile picture, separate from pbPerfil.Image; only this
        ' constructor takes it, even when the connection failed.
        imagen = pbPerfil.Image.Clone
    End Sub

    Public Sub New(ByVal idioma As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        fi = New IO.FileInfo(Assembly.GetExecutingAssembly().Location)
        bbdd = New Datos.Datos(fi.DirectoryName & "\calvolor.accdb")

        If Not (bbdd.conectar()) Then
            MessageBox.Show("Error al conectar con la base de datos")
        Else
            ' Any value other than "es" makes nuevaEscala read the textocat column and use the
            ' non-Spanish headings.
            nuevaEscala(idioma)
            idiomafrm = idioma
        End If
    End Sub
    ''' <summary>
    ''' Loads items and localized captions into the already created controls, so it needs a
    ''' connected bbdd and the designer's grids and tab pages.
    ''' </summary>
    Private Sub nuevaEscala(ByVal idioma As String)
        Dim comando As OleDb.OleDbCommand
        Dim sql As String
        Dim n As Integer
        Dim dsCabeceraGrid As DataSet
        ' Both branches alias the text column as texto, so the rest of the code sees one column
        ' name whatever the language.
        If idioma = "es" Then
            sql = "SELECT numero, texto AS texto, uno, dos, tres, cuatro "
        Else
            sql = "SELECT numero, textocat AS texto, uno, dos, tres, cuatro "
        End If

        sql = sql & "FROM items "
        sql = sql & "WHERE idcategoria=@idcategoria "
        sql = sql & "ORDER BY numero "

        ' A single command is reused: only the @idcategoria value changes, so categories 1 to 8
        ' land in ds1 to ds8 in that order.
        comando = New OleDb.OleDbCommand(sql)
        comando.Parameters.Add("@idcategoria", OleDb.OleDbType.Integer)
        comando.Parameters("@idcategoria").Value = 1
        ds1 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 2
        ds2 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 3
        ds3 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 4
        ds4 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 5
        ds5 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 6
        ds6 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 7
        ds7 = bbdd.getDatos(comando)
        comando.Parameters("@idcategoria").Value = 8
        ds8 = bbdd.getDatos(comando)

        rellenaGrid(grdFicha1, ds1)
        rellenaGrid(grdFicha2, ds2)
        rellenaGrid(grdFicha3, ds3)
        rellenaGrid(grdFicha4, ds4)
        rellenaGrid(grdFicha5, ds5)
        rellenaGrid(grdFicha6, ds6)
        rellenaGrid(grdFicha7, ds7)
        rellenaGrid(grdFicha8, ds8)
        ' Runs only after all eight grids have been filled.
        desactivaChecks(grdFicha1)
        desactivaChecks(grdFicha2)
        desactivaChecks(grdFicha3)
        desactivaChecks(grdFicha4)
        desactivaChecks(grdFicha5)
        desactivaChecks(grdFicha6)
        desactivaChecks(grdFicha7)
        desactivaChecks(grdFicha8)

        ' Row n of the result names tab page n, so tab order follows the row order returned.
        dsCabeceraGrid = bbdd.getItems(idioma)
        For n = 0 To dsCabeceraGrid.Tables(0).Rows.Count - 1
            TabControl1.TabPages(n).Text = dsCabeceraGrid.Tables(0).Rows(n)("nombre").ToString
        Next

        Dim dsCab As DataSet
        dsCab = bbdd.getCabeceraGrids(idioma)
        ' The same first four rows are applied to every grid, so the header query must return at
        ' least four rows.
        cambiaIdiomaCabeceraGrid(grdFicha1, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha2, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha3, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha4, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha5, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha6, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha7, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))
        cambiaIdiomaCabeceraGrid(grdFicha8, dsCab.Tables(0).Rows(0), dsCab.Tables(0).Rows(1), dsCab.Tables(0).Rows(2), dsCab.Tables(0).Rows(3))

        cambiaIdiomaPuntuaciones(idioma)
        ' Results-grid headings are hard-coded rather than read from the database; any language
        ' other than "es" gets the Catalan texts.
        If idioma = "es" Then
            grdResultados.Columns(0).HeaderText = "Dimensiones de Calidad de Vida"
            grdResultados.Columns(1).HeaderText = "Puntuaciones directas totales"
            grdResultados.Columns(2).HeaderText = "Puntuaciones estándar"
            grdResultados.Columns(3).HeaderText = "Percentiles de las dimensiones"
        Else
            grdResultados.Columns(0).HeaderText = "Dimensions de qualitat de vida"
            grdResultados.Columns(1).HeaderText = "Puntuacions directes totals"
            grdResultados.Columns(2).HeaderText = "Puntuacions estàndard"
            grdResultados.Columns(3).HeaderText = "Percentils de les dimensions"
        End If


    End Sub

End Class
