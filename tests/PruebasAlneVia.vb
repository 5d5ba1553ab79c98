Imports System.Reflection
Imports Xunit

''' <summary>
''' What the scale does, run through the program's own forms and handlers.
''' </summary>
Public Class PruebasAlneVia

    ''' <summary>
    ''' Runs once, before the first test touches the class, so every frmCalvolor built later reads
    ''' the folder with its trailing slash.
    ''' </summary>
    Shared Sub New()
        ' Under Mono, xunit's test domain names its folder without the final "/" that the program's
        ' own domain has and that frmCalvolor expects ("BaseDirectory + perfil.jpg").
        Dim dominio As Object = GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(AppDomain.CurrentDomain)
        ' dominio is typed Object, so ApplicationBase is set through late binding on the domain's
        ' internal setup object.
        dominio.ApplicationBase = IO.Path.GetDirectoryName(GetType(PruebasAlneVia).Assembly.Location) & "/"
    End Sub

    Private Shared Function Invocar(ByVal objeto As Object, ByVal metodo As String, ByVal ParamArray argumentos() As Object) As Object
        ' Reaches protected or private instance methods by name and returns their result, or
        ' Nothing for a Sub; an unknown name gives Nothing from GetMethod and so a
        ' NullReferenceException here.
        Return objeto.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(objeto, argumentos)
    End Function

    ''' <summary>A click on an answer cell, raised as the grid raises it.</summary>
    Private Shared Sub Responder(ByVal grid As DataGridView, ByVal fila As Integer, ByVal columna As Integer)
        ' DataGridViewCellEventArgs takes the column first and the row second, hence the swapped
        ' order; calling OnCellClick fires CellClick to the form's own handlers.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(columna, fila)})
    End Sub

    Private Shared Function Marcas(ByVal grid As DataGridView, ByVal fila As Integer) As Object()
        ' Range(2, 4) yields columns 2, 3, 4 and 5, the four answer columns, so index 0 of the
        ' result is column 2.
        Return Enumerable.Range(2, 4).Select(Function(c) grid.Rows(fila).Cells(c).Value).ToArray()
    End Function

    Private Shared Function Grids(ByVal form As frmCalvolor) As DataGridView()
        ' One grid per dimension tab, in tab order; the ninth tab, Resultados, has no grid.
        Return {form.grdFicha1, form.grdFicha2, form.grdFicha3, form.grdFicha4, form.grdFicha5, form.grdFicha6, form.grdFicha7, form.grdFicha8}
    End Function

    ''' <summary>Every item: "Frec" (3 points) on item 1, "N o CN" on the reverse item 2 (4 points).</summary>
    Private Shared Sub ResponderTodo(ByVal form As frmCalvolor)
        ' Only rows 0 and 1 are answered, so each grid scores 3 + 4 = 7, the raw score that the
        ' calculation tests expect.
        For Each grid As DataGridView In Grids(form)
            Responder(grid, 0, 3)
            Responder(grid, 1, 5)
        Next
    End Sub

    ''' <summary>A scale with every item answered, calculated (CALCULAR) for norm group B.</summary>
    Private Shared Function Calculado() As frmCalvolor
        Dim form As New frmCalvolor
        ResponderTodo(form)
        ' Answers come first and the norm group second, because the click below computes from
        ' both.
        form.rbB.Checked = True
        Invocar(form.cmdCalcular, "OnClick", EventArgs.Empty)
        Return form
    End Function

    ''' <summary>Runs accion and closes the first dialog of type T that it opens, which it returns.</summary>
    Private Shared Function Dialogo(Of T As Form)(ByVal accion As Action) As T
        Dim abierto As T = Nothing
        ' A Windows Forms timer ticks on the UI thread; while accion is blocked in ShowDialog, the
        ' modal loop still pumps messages, so the ticks run there.
        Dim reloj As New Timer With {.Interval = 200}
        AddHandler reloj.Tick, Sub()
                                   abierto = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   ' Closing the dialog ends its ShowDialog and lets accion
                                   ' return; abierto is captured by the lambda, so the form found
                                   ' here is the one returned, or Nothing if accion opens no T.
                                   If abierto IsNot Nothing Then reloj.Stop() : abierto.Close()
                               End Sub
        reloj.Start()
        accion()
        Return abierto
    End Function

    <Fact>
    Public Sub AbreLaEscalaConLasDimensionesYLosItemsDeLaBaseDeDatos()
        Dim form As New frmCalvolor
        Assert.Equal("Escala Calvolor (versión en castellano)", form.Text)
        Assert.Equal({"Bienestar emocional", "Relaciones interpersonales", "Bienestar material", "Desarrollo personal", "Bienestar físico", "Autodeterminación", "Inclusión social", "Derechos", "Resultados"},
                     form.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
        ' Row 1 is item 2 and cell 1 holds its wording; column 5 is the last answer column.
        Assert.Equal("Derechos: ítem 2", form.grdFicha8.Rows(1).Cells(1).Value)
        Assert.Equal("N o CN", form.grdFicha8.Columns(5).HeaderText)
        Assert.Equal("Nunca o Casi nunca", form.grdFicha8.Columns(5).ToolTipText)
    End Sub

    <Fact>
    Public Sub AbreLaEscalaEnCatalan()
        ' Passing "cat" switches every label to Catalan, while the parameterless constructor gives
        ' the Spanish texts checked above.
        Dim form As New frmCalvolor("cat")
        Assert.Equal("Benestar emocional", form.TabControl1.TabPages(0).Text)
        Assert.Equal("Benestar emocional: ítem 1", form.grdFicha1.Rows(0).Cells(1).Value)
        Assert.Equal("S o QS", form.grdFicha1.Columns(2).HeaderText)
        Assert.Equal("Puntuació directa TOTAL", form.lblPuntuacionDirectaTotal1.Text)
    End Sub

    <Fact>
    Public Sub SinBaseDeDatosNoConecta()
        ' In the OleDb stub, the missing "no_existe.sql" script makes Open throw; conectar must
        ' turn that into False for this test to pass.
        Assert.False(New Datos.Datos(AppDomain.CurrentDomain.BaseDirectory & "\no_existe.accdb").conectar())
    End Sub

    <Fact>
    Public Sub ElBaremoDaLaPuntuacionEstandarYElPercentilDeLaDimension()
        Dim bbdd As New Datos.Datos(AppDomain.CurrentDomain.BaseDirectory & "\calvolor.accdb")
        Assert.True(bbdd.conectar())
        ' The result packs two numbers with a semicolon, standard score first, then percentile: 8
        ' and 37 for norm group b, raw score 4 and dimension code DE.
        Assert.Equal("8;37", bbdd.getBaremo("b", "4", "DE"))
    End Sub

    <Fact>
    Public Sub UnClicMarcaUnaSolaRespuestaPorFilaYSumaSusPuntos()
        Dim form As New frmCalvolor
        Responder(form.grdFicha1, 0, 3)
        ' A second click on the same row moves the mark from column 3 to column 4, so only column
        ' 4 stays True below.
        Responder(form.grdFicha1, 0, 4)
        Responder(form.grdFicha1, 1, 2)
        Assert.Equal(New Object() {False, False, True, False}, Marcas(form.grdFicha1, 0))
        Assert.Equal(New Object() {True, False, False, False}, Marcas(form.grdFicha1, 1))
        ' "AV" on item 1 is 2 points; "S o CS" on the reverse item 2 is 1 point.
        Assert.Equal("3", form.txtPuntuacion1.Text)
    End Sub

    <Fact>
    Public Sub UnaNuevaEscalaDesmarcaLasRespuestas()
        Dim form As New frmCalvolor
        ResponderTodo(form)
        Invocar(form, "nuevaEscala", "es")
        For Each grid As DataGridView In Grids(form)
            ' Only row 0 is checked, but ResponderTodo had marked both rows.
            Assert.Equal(New Object() {False, False, False, False}, Marcas(grid, 0))
        Next
    End Sub

    <Fact>
    Public Sub LaValidacionNombraLaPrimeraDimensionSinResponder()
        Dim form As New frmCalvolor
        Assert.Equal("Bienestar emocional", Invocar(form, "validarCampos"))
        ResponderTodo(form)
        Assert.Equal(String.Empty, Invocar(form, "validarCampos"))
        Invocar(form, "nuevaEscala", "es")
        For Each grid As DataGridView In Grids(form)
            Responder(grid, 0, 2)
            ' Every grid gets row 0; grdFicha3 alone leaves row 1 empty. The validator still names
            ' its dimension, so one blank row is enough to fail.
            If grid IsNot form.grdFicha3 Then Responder(grid, 1, 2)
        Next
        Assert.Equal("Bienestar material", Invocar(form, "validarCampos"))
    End Sub

    <Fact>
    Public Sub CalcularDaLosResultadosElIndiceYElPerfil()
        Dim form As frmCalvolor = Calculado()
        ' Raw score 7 in every dimension: standard score 17, percentile 84 in norm group b.
        Assert.Equal(8, form.dsResultados.seccion1a.Rows.Count)
        For Each fila As AlneVia.dsResultados.seccion1aRow In form.dsResultados.seccion1a.Rows
            Assert.Equal({"7", "17", "84"}, {fila.pdt, fila.pestandar, fila.pdimensiones})
        Next
        Assert.Equal("Derechos", form.dsResultados.seccion1a(7).dimensiones)
        ' 136 is 8 dimensions × standard score 17; the index and its percentile come from the
        ' program's tables.
        Assert.Equal({"136", "118", "83"}, {form.txtPuntuacionEstandarTotal.Text, form.txtIndiceDeCalidadDeVida.Text, form.txtPercentilDelIndiceDeCalidadDeVida.Text})
        ' The box of the first dimension: left edge at x = 40 - 10, around y = 88 for score 17.
        Assert.Equal(Color.Orange.ToArgb(), CType(form.pbPerfil.Image, Bitmap).GetPixel(30, 90).ToArgb())
    End Sub

    <Fact>
    Public Sub ElInformeMuestraLosParametrosYLosResultados()
        Dim form As frmCalvolor = Calculado()
        ' Controls(0) is the TextBox that the stub viewer fills in RefreshReport, with parameters
        ' as "name: value" lines and rows as "field=value" joined by " | ".
        Dim informe As frmInforme = Dialogo(Of frmInforme)(Sub() Invocar(form.cmdInforme, "OnClick", EventArgs.Empty))
        Dim texto As String = informe.ReportViewer1.Controls(0).Text
        For Each linea As String In {"parPuntuacionEstandarTotal: 136", "parIndiceCV: 118", "parPercentilIndiceCV: 83", "parBaremo: B", "par_idioma: es",
                                     "dimensiones=Bienestar emocional | pdt=7 | pestandar=17 | pdimensiones=84",
                                     "dimensiones=Derechos | pdt=7 | pestandar=17 | pdimensiones=84"}
            Assert.Contains(linea, texto)
        Next
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraElProductoYSuVersion()
        Dim form As New frmCalvolor
        ' PerformClick opens the dialog modally, and Dialogo closes it so the test can read its
        ' labels.
        Dim acerca As frmAcercaDe = Dialogo(Of frmAcercaDe)(Sub() form.AcercaDeToolStripMenuItem.PerformClick())
        Assert.Equal("AlneVia", acerca.lblProducto.Text)
        ' Contains rather than Equal, since the label holds more text around the version.
        Assert.Contains("1.0.0", acerca.lblVersion.Text)
    End Sub
End Class
