' Scores a questionnaire of eight dimension sheets and shows the results as numbers, a chart and a
' report. Each grid's cell clicks update that sheet's direct score in its text box.
' cmdCalcular_Click first uses validarCampos to check that every row of every grid has an answer.
' It then turns the eight direct scores into standard scores through bbdd.getBaremo for the chosen
' scale A–D, sums them, and looks up the quality-of-life index and its percentile. The results go
' into dsResultados.seccion1a, which gestionarGrafica and cmdInforme_Click both read, so
' calculation has to run before the chart is drawn and before the report reflects current scores.
' Label and dimension texts are Spanish for "es" and Catalan otherwise.
Imports Datos
Imports System.Drawing

Partial Public Class frmCalvolor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any language code other than "es", not only "cat", produces the Catalan label text.
    ''' </summary>
    Private Sub cambiaIdiomaPuntuaciones(ByVal idioma As String)
        If idioma = "es" Then
            lblPuntuacionDirectaTotal1.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal2.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal3.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal4.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal5.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal6.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal7.Text = "Puntuación directa TOTAL"
            lblPuntuacionDirectaTotal8.Text = "Puntuación directa TOTAL"
        Else
            lblPuntuacionDirectaTotal1.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal2.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal3.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal4.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal5.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal6.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal7.Text = "Puntuació directa TOTAL"
            lblPuntuacionDirectaTotal8.Text = "Puntuació directa TOTAL"
        End If

    End Sub

    ''' <summary>
    ''' Columns 2 to 5 are the four answer columns. Each takes its short header from the row's
    ''' "abreviatura" field and its tooltip from "nombre", so the four rows must be passed in column
    ''' order.
    ''' </summary>
    Private Sub cambiaIdiomaCabeceraGrid(ByVal grdHoja As DataGridView, ByVal columna1 As DataRow, ByVal columna2 As DataRow, ByVal columna3 As DataRow, ByVal columna4 As DataRow)

        grdHoja.Columns.Item(2).HeaderText = columna1.Item("abreviatura").ToString
        grdHoja.Columns.Item(2).ToolTipText = columna1.Item("nombre").ToString
        grdHoja.Columns.Item(3).HeaderText = columna2.Item("abreviatura").ToString
        grdHoja.Columns.Item(3).ToolTipText = columna2.Item("nombre").ToString
        grdHoja.Columns.Item(4).HeaderText = columna3.Item("abreviatura").ToString
        grdHoja.Columns.Item(4).ToolTipText = columna3.Item("nombre").ToString
        grdHoja.Columns.Item(5).HeaderText = columna4.Item("abreviatura").ToString
        grdHoja.Columns.Item(5).ToolTipText = columna4.Item("nombre").ToString

    End Sub

    ''' <summary>
    ''' Clicks on the header row (row index -1) and on columns outside 2–5 are ignored. A valid
    ''' click passes the cell to Interfaz.unoActivo and then recomputes the sheet's direct score
    ''' from ds1 and the grid, so the text box follows the latest click. The other seven handlers
    ''' repeat this for their own grid, dataset and text box.
    ''' </summary>
    Private Sub grdFicha1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha1.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha1, fila, columna)
            txtPuntuacion1.Text = Interfaz.getPuntuacionDirecta(ds1, grdFicha1).ToString
        End If
    End Sub

    Private Sub grdFicha2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha2.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha2, fila, columna)
            txtPuntuacion2.Text = Interfaz.getPuntuacionDirecta(ds2, grdFicha2).ToString
        End If
    End Sub

    Private Sub grdFicha3_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha3.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha3, fila, columna)
            txtPuntuacion3.Text = Interfaz.getPuntuacionDirecta(ds3, grdFicha3).ToString
        End If
    End Sub

    Private Sub grdFicha4_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha4.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha4, fila, columna)
            txtPuntuacion4.Text = Interfaz.getPuntuacionDirecta(ds4, grdFicha4).ToString
        End If
    End Sub

    Private Sub grdFicha5_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha5.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha5, fila, columna)
            txtPuntuacion5.Text = Interfaz.getPuntuacionDirecta(ds5, grdFicha5).ToString
        End If
    End Sub

    Private Sub grdFicha6_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha6.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha6, fila, columna)
            txtPuntuacion6.Text = Interfaz.getPuntuacionDirecta(ds6, grdFicha6).ToString
        End If
    End Sub

    Private Sub grdFicha7_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha7.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha7, fila, columna)
            txtPuntuacion7.Text = Interfaz.getPuntuacionDirecta(ds7, grdFicha7).ToString
        End If

    End Sub

    Private Sub grdFicha8_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdFicha8.CellClick
        Dim fila As Integer = e.RowIndex
        Dim columna As Integer = e.ColumnIndex
        If (fila >= 0 And columna <= 5 And columna >= 2) Then
            Interfaz.unoActivo(grdFicha8, fila, columna)
            txtPuntuacion8.Text = Interfaz.getPuntuacionDirecta(ds8, grdFicha8).ToString
        End If
    End Sub

    ''' <summary>
    ''' Grids are checked in tab order, and the first one with an unanswered row returns that tab's
    ''' caption, which the caller shows in the error title. An empty string means all eight sheets
    ''' passed.
    ''' </summary>
    Private Function validarCampos() As String
        If Not validaGrid(grdFicha1) Then Return TabControl1.TabPages.Item(0).Text

        If Not validaGrid(grdFicha2) Then Return TabControl1.TabPages.Item(1).Text

        If Not validaGrid(grdFicha3) Then Return TabControl1.TabPages.Item(2).Text

        If Not validaGrid(grdFicha4) Then Return TabControl1.TabPages.Item(3).Text

        If Not validaGrid(grdFicha5) Then Return TabControl1.TabPages.Item(4).Text

        If Not validaGrid(grdFicha6) Then Return TabControl1.TabPages.Item(5).Text

        If Not validaGrid(grdFicha7) Then Return TabControl1.TabPages.Item(6).Text

        If Not validaGrid(grdFicha8) Then Return TabControl1.TabPages.Item(7).Text

        Return String.Empty
    End Function
    ''' <summary>
    ''' A row passes as soon as any of columns 2–5 holds a value that does not compare equal to 0,
    ''' and the first row whose four cells all equal 0 makes the whole grid fail. A grid with no
    ''' rows also returns False, because resultado keeps its default False when the loop never runs.
    ''' </summary>
    Private Function validaGrid(ByVal grdHoja As DataGridView) As Boolean
        Dim resultado As Boolean
        Dim fila, columna As Integer
        For fila = 0 To grdHoja.Rows.Count - 1
            resultado = False
            For columna = 2 To 5
                If (grdHoja.Rows.Item(fila).Cells(columna).Value = 0) Then
                    resultado = False
                Else
                    resultado = True
                    Exit For
                End If

            Next
            ' This is checked after each row's inner loop, so the scan stops at the first
            ' unanswered row instead of letting a later answered row overwrite the result.
            If Not resultado Then Return False
        Next

        Return resultado
    End Function
    Private Sub cmdCalcular_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcular.Click
        Dim estado As String = validarCampos()
        If estado = String.Empty Then
            ' Clearing first drops rows from a previous calculation, so the eight rows added below
            ' are indexes 0 to 7, which the fixed-index assignments rely on.
            dsResultados.Clear()
            Dim indice_total As Integer = 0

            Dim indice As Integer = 0
            While indice <= 7
                ' cada vez que se inserta se ha de dar por supuesto que
                ' es la última fila del dataset, se incrementará en uno el momento que 
                ' se inserta en él

                dsResultados.seccion1a.Addseccion1aRow(dsResultados.seccion1a.Newseccion1aRow())
                indice = indice + 1
            End While

            Dim baremo As String
            Dim resultado() As String

            ' When none of A, B or C is selected, scale "d" is used.
            If rbA.Checked Then
                baremo = "a"
            ElseIf rbB.Checked Then
                baremo = "b"
            ElseIf rbC.Checked Then
                baremo = "c"
            Else
                baremo = "d"
            End If

            If idiomafrm = "es" Then
                dsResultados.seccion1a(0).dimensiones = "Bienestar emocional"
            Else
                dsResultados.seccion1a(0).dimensiones = "Benestar emocional"
            End If

            ' getBaremo is given the scale, the direct score text and the dimension code, and
            ' returns a ';'-separated string. Field 0 must parse as an integer for the total,
            ' otherwise Integer.Parse throws and the calculation stops part-way. Field 1 goes into
            ' pdimensiones.
            resultado = bbdd.getBaremo(baremo, txtPuntuacion1.Text, "BE").Split(";"c)
            ' indice_total accumulates the eight standard scores; for example, standard scores of
            ' 10, 12, 9, 11, 8, 10, 13 and 7 add up to 80.
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(0).pdt = txtPuntuacion1.Text
            dsResultados.seccion1a(0).pestandar = resultado(0)
            dsResultados.seccion1a(0).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(1).dimensiones = "Relaciones interpersonales"
            Else
                dsResultados.seccion1a(1).dimensiones = "Relacions interpersonals"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion2.Text, "RI").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(1).pdt = txtPuntuacion2.Text
            dsResultados.seccion1a(1).pestandar = resultado(0)
            dsResultados.seccion1a(1).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(2).dimensiones = "Bienestar material"
            Else
                dsResultados.seccion1a(2).dimensiones = "Benestar material"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion3.Text, "BM").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(2).pdt = txtPuntuacion3.Text
            dsResultados.seccion1a(2).pestandar = resultado(0)
            dsResultados.seccion1a(2).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(3).dimensiones = "Desarrollo personal"
            Else
                dsResultados.seccion1a(3).dimensiones = "Desenvolupament personal"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion4.Text, "DP").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(3).pdt = txtPuntuacion4.Text
            dsResultados.seccion1a(3).pestandar = resultado(0)
            dsResultados.seccion1a(3).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(4).dimensiones = "Bienestar físico"
            Else
                dsResultados.seccion1a(4).dimensiones = "Benestar fisic"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion5.Text, "BF").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(4).pdt = txtPuntuacion5.Text
            dsResultados.seccion1a(4).pestandar = resultado(0)
            dsResultados.seccion1a(4).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(5).dimensiones = "Autodeterminación"
            Else
                dsResultados.seccion1a(5).dimensiones = "Autodeterminació"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion6.Text, "AU").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(5).pdt = txtPuntuacion6.Text
            dsResultados.seccion1a(5).pestandar = resultado(0)
            dsResultados.seccion1a(5).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(6).dimensiones = "Inclusión social"
            Else
                dsResultados.seccion1a(6).dimensiones = "Inclusió social"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion7.Text, "IS").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(6).pdt = txtPuntuacion7.Text
            dsResultados.seccion1a(6).pestandar = resultado(0)
            dsResultados.seccion1a(6).pdimensiones = resultado(1)

            If idiomafrm = "es" Then
                dsResultados.seccion1a(7).dimensiones = "Derechos"
            Else
                dsResultados.seccion1a(7).dimensiones = "Drets"
            End If

            resultado = bbdd.getBaremo(baremo, txtPuntuacion8.Text, "DE").Split(";"c)
            indice_total = indice_total + (Integer.Parse(resultado(0)))
            dsResultados.seccion1a(7).pdt = txtPuntuacion8.Text
            dsResultados.seccion1a(7).pestandar = resultado(0)
            dsResultados.seccion1a(7).pdimensiones = resultado(1)

            txtPuntuacionEstandarTotal.Text = indice_total.ToString

            ' The summed standard score is looked up once for both figures: the first ';' field is
            ' the index shown in txtIndiceDeCalidadDeVida and the second is its percentile.
            resultado = Datos.DatosAccess.getIndiceCV_Percentil(indice_total).Split(";"c)
            txtIndiceDeCalidadDeVida.Text = resultado(0)
            txtPercentilDelIndiceDeCalidadDeVida.Text = resultado(1)

            ' This must come after the fields above are filled, because the chart reads each row's
            ' pestandar and parses the index text box.
            gestionarGrafica()
        Else
            ' This branch is reached when validarCampos named a tab. Nothing from an earlier
            ' calculation is cleared, so previous results stay on screen.
            MessageBox.Show("Ha de respondre a tots els ítems en totes les dimensions", _
                            "Camps obligatoris: " + estado, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Both language items restart the scale in the chosen language without the confirmation that
    ''' NuevaEscalaToolStripMenuItem_Click asks for.
    ''' </summary>
    Private Sub CatalánToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        nuevaEscala("cat")
    End Sub

    Private Sub CastellanoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        nuevaEscala("es")
    End Sub

    ''' <summary>
    ''' Redraws the profile chart on a fresh copy of perfil.jpg from the application folder. Each
    ''' dimension gets an X position from getCoordenadaX by its code and a Y position from
    ''' getCoordenadaY of its standard score. An orange box is drawn around each point, a blue line
    ''' joins the eight points, and an orange bar marks the row of the index scale.
    ''' </summary>
    Private Sub gestionarGrafica()

        ' The blank template is reloaded on every run so earlier markers and lines are discarded.
        ' Image.FromFile keeps perfil.jpg open while the image is in use, so the replaced image is
        ' disposed.
        Dim anterior As Image = Me.pbPerfil.Image
        Me.pbPerfil.Image = Image.FromFile(AppDomain.CurrentDomain.BaseDirectory + "perfil.jpg")
        anterior.Dispose()
        Me.pbPerfil.Refresh()
        ' Drawing through Graphics.FromImage changes the bitmap held by the picture box, which is
        ' why cmdInforme_Click can later save the same image with the marks included.
        Dim g As Graphics = Graphics.FromImage(Me.pbPerfil.Image)
        Dim pAzul As New Pen(Color.Blue, 2)
        Dim pNaranja As New Pen(Color.Orange, 2)
        Dim puntos(7) As Point
        Dim accesoDatos As New Datos.DatosAccess
        puntos(0).X = accesoDatos.getCoordenadaX("BE")
        puntos(1).X = accesoDatos.getCoordenadaX("RI")
        puntos(2).X = accesoDatos.getCoordenadaX("BM")
        puntos(3).X = accesoDatos.getCoordenadaX("DP")
        puntos(4).X = accesoDatos.getCoordenadaX("BF")
        puntos(5).X = accesoDatos.getCoordenadaX("AU")
        puntos(6).X = accesoDatos.getCoordenadaX("IS")
        puntos(7).X = accesoDatos.getCoordenadaX("DR")


        ' obtener la tabla de percentil y comparar el fila con el indice CV para
        ' imprimir el rectángulo 

        Dim i As Integer = 0
        While i <= 7
            puntos(i).Y = accesoDatos.getCoordenadaY(CInt(dsResultados.seccion1a(i).pestandar))
            ' The box's top-left corner is 10 px left of and 4 px above the point, so a point at
            ' (200, 300) gets a box from (190, 296) to (215, 311).
            g.DrawRectangle(pNaranja, puntos(i).X - 10, puntos(i).Y - 4, 25, 15)
            i = i + 1
        End While

        ' DrawLines joins consecutive array entries, so the line follows BE, RI, BM, DP, BF, AU,
        ' IS, DR in array order.
        g.DrawLines(pAzul, puntos)
        ' The row returned by getFilaCV is shifted by one before use. Rows sit 21 px apart upward
        ' from y = 467, so a returned row 2 gives fila_CV 3 and a bar top at 467 − 63 = 404,
        ' spanning x 560 to 695.
        Dim fila_CV As Integer = Datos.DatosAccess.getFilaCV(Integer.Parse(txtIndiceDeCalidadDeVida.Text)) + 1
        g.DrawRectangle(pNaranja, 560, 467 - (fila_CV * 21), 135, 15)
        ' The Graphics and both pens are released here; the image itself stays in the picture box
        ' for the next redraw or the report.
        g.Dispose()
        pAzul.Dispose()
        pNaranja.Dispose()
        Me.pbPerfil.Refresh()

    End Sub


    ''' <summary>
    ''' Collects the report inputs (total standard score, index, percentile, scale letter in
    ''' capitals and interface language) into five parameters and opens frmInforme modally with the
    ''' chart image and dsResultados.
    ''' </summary>
    Private Sub cmdInforme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInforme.Click

        Dim parametros(4) As Microsoft.Reporting.WinForms.ReportParameter
        parametros(0) = New Microsoft.Reporting.WinForms.ReportParameter("parPuntuacionEstandarTotal", txtPuntuacionEstandarTotal.Text)
        parametros(1) = New Microsoft.Reporting.WinForms.ReportParameter("parIndiceCV", txtIndiceDeCalidadDeVida.Text)
        parametros(2) = New Microsoft.Reporting.WinForms.ReportParameter("parPercentilIndiceCV", txtPercentilDelIndiceDeCalidadDeVida.Text)
        ' Slot 4 is filled before slot 3 because the scale letter needs a branch; all five slots
        ' are set before the array is passed on.
        parametros(4) = New Microsoft.Reporting.WinForms.ReportParameter("par_idioma", idiomafrm)
        If rbA.Checked Then
            parametros(3) = New Microsoft.Reporting.WinForms.ReportParameter("parBaremo", "A")
        ElseIf rbB.Checked Then
            parametros(3) = New Microsoft.Reporting.WinForms.ReportParameter("parBaremo", "B")
        ElseIf rbC.Checked Then
            parametros(3) = New Microsoft.Reporting.WinForms.ReportParameter("parBaremo", "C")
        Else
            parametros(3) = New Microsoft.Reporting.WinForms.ReportParameter("parBaremo", "D")
        End If

        ' The chart is serialized as BMP bytes into row 0 of this form's dsImagen. frmInforme
        ' fills its own dsImagen the same way from the image it receives.
        dsImagen.imagenes.AddimagenesRow(dsImagen.imagenes.NewimagenesRow())
        Dim ms As New System.IO.MemoryStream
        Me.pbPerfil.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        dsImagen.imagenes(0).imagen = ms.ToArray()
        Dim frm As New frmInforme(parametros, pbPerfil.Image, dsResultados)
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' The confirmation text follows the current language. Only a Yes answer calls nuevaEscala, and
    ''' idiomafrm stays unchanged.
    ''' </summary>
    Private Sub NuevaEscalaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevaEscalaToolStripMenuItem.Click
        If idiomafrm = "cat" Then
            If MessageBox.Show("¿Desitja iniciar una nova escala?", "Nova escala", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then nuevaEscala(idiomafrm)
        Else
            If MessageBox.Show("¿Desea iniciar una nueva escala?", "Nueva escala", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then nuevaEscala(idiomafrm)
        End If
    End Sub

    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Dim about As New frmAcercaDe
        about.ShowDialog()
    End Sub

    Private Sub frmCalvolor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
