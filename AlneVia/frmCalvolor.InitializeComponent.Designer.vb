Partial Class frmCalvolor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalvolor))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.imagenesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsImagen = New AlneVia.dsImagen
        Me.seccion1aBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsResultados = New AlneVia.dsResultados
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.NuevaEscalaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.tabResultados = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.cmdInforme = New System.Windows.Forms.Button
        Me.txtPercentilDelIndiceDeCalidadDeVida = New System.Windows.Forms.TextBox
        Me.txtPuntuacionEstandarTotal = New System.Windows.Forms.TextBox
        Me.txtIndiceDeCalidadDeVida = New System.Windows.Forms.TextBox
        Me.lblPercentilDelIndiceDeCalidadDeVida = New System.Windows.Forms.Label
        Me.lblIndiceDeCalidadDeVida = New System.Windows.Forms.Label
        Me.lblPuntuacionEstandarTotal = New System.Windows.Forms.Label
        Me.cmdCalcular = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbD = New System.Windows.Forms.RadioButton
        Me.rbC = New System.Windows.Forms.RadioButton
        Me.rbB = New System.Windows.Forms.RadioButton
        Me.rbA = New System.Windows.Forms.RadioButton
        Me.grdResultados = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DimensionesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PdtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PestandarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PdimensionesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.pbPerfil = New System.Windows.Forms.PictureBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion8 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal8 = New System.Windows.Forms.Label
        Me.grdFicha8 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion7 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal7 = New System.Windows.Forms.Label
        Me.grdFicha7 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion6 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal6 = New System.Windows.Forms.Label
        Me.grdFicha6 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion5 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal5 = New System.Windows.Forms.Label
        Me.grdFicha5 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion4 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal4 = New System.Windows.Forms.Label
        Me.grdFicha4 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion3 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal3 = New System.Windows.Forms.Label
        Me.grdFicha3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion2 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal2 = New System.Windows.Forms.Label
        Me.grdFicha2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtPuntuacion1 = New System.Windows.Forms.TextBox
        Me.lblPuntuacionDirectaTotal1 = New System.Windows.Forms.Label
        Me.grdFicha1 = New System.Windows.Forms.DataGridView
        Me.orden = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.texto = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.uno = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dos = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.tres = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.cuatro = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.TabControl1 = New System.Windows.Forms.TabControl
        CType(Me.imagenesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsImagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seccion1aBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsResultados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.tabResultados.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grdResultados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.pbPerfil, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.grdFicha8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.grdFicha7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.grdFicha6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.grdFicha5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.grdFicha4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdFicha3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdFicha2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdFicha1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevaEscalaToolStripMenuItem, Me.AcercaDeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1042, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'NuevaEscalaToolStripMenuItem
        '
        Me.NuevaEscalaToolStripMenuItem.Name = "NuevaEscalaToolStripMenuItem"
        Me.NuevaEscalaToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.NuevaEscalaToolStripMenuItem.Text = "Nova escala"
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.AcercaDeToolStripMenuItem.Text = "Acerca de..."
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.tabResultados)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Resultats"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'tabResultados
        '
        Me.tabResultados.Controls.Add(Me.TabPage11)
        Me.tabResultados.Controls.Add(Me.TabPage12)
        Me.tabResultados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResultados.Location = New System.Drawing.Point(3, 3)
        Me.tabResultados.Name = "tabResultados"
        Me.tabResultados.SelectedIndex = 0
        Me.tabResultados.Size = New System.Drawing.Size(1028, 499)
        Me.tabResultados.TabIndex = 15
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage11.Controls.Add(Me.cmdInforme)
        Me.TabPage11.Controls.Add(Me.txtPercentilDelIndiceDeCalidadDeVida)
        Me.TabPage11.Controls.Add(Me.txtPuntuacionEstandarTotal)
        Me.TabPage11.Controls.Add(Me.txtIndiceDeCalidadDeVida)
        Me.TabPage11.Controls.Add(Me.lblPercentilDelIndiceDeCalidadDeVida)
        Me.TabPage11.Controls.Add(Me.lblIndiceDeCalidadDeVida)
        Me.TabPage11.Controls.Add(Me.lblPuntuacionEstandarTotal)
        Me.TabPage11.Controls.Add(Me.cmdCalcular)
        Me.TabPage11.Controls.Add(Me.Panel1)
        Me.TabPage11.Controls.Add(Me.grdResultados)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1020, 473)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Resultats"
        '
        'cmdInforme
        '
        Me.cmdInforme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInforme.Image = My.Resources.Resources.bookcase_48x48
        Me.cmdInforme.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdInforme.Location = New System.Drawing.Point(95, 330)
        Me.cmdInforme.Name = "cmdInforme"
        Me.cmdInforme.Size = New System.Drawing.Size(100, 75)
        Me.cmdInforme.TabIndex = 24
        Me.cmdInforme.Text = "INFORME"
        Me.cmdInforme.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdInforme.UseVisualStyleBackColor = True
        '
        'txtPercentilDelIndiceDeCalidadDeVida
        '
        Me.txtPercentilDelIndiceDeCalidadDeVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercentilDelIndiceDeCalidadDeVida.Location = New System.Drawing.Point(6, 298)
        Me.txtPercentilDelIndiceDeCalidadDeVida.Name = "txtPercentilDelIndiceDeCalidadDeVida"
        Me.txtPercentilDelIndiceDeCalidadDeVida.ReadOnly = True
        Me.txtPercentilDelIndiceDeCalidadDeVida.Size = New System.Drawing.Size(100, 26)
        Me.txtPercentilDelIndiceDeCalidadDeVida.TabIndex = 23
        Me.txtPercentilDelIndiceDeCalidadDeVida.Text = "0"
        Me.txtPercentilDelIndiceDeCalidadDeVida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPuntuacionEstandarTotal
        '
        Me.txtPuntuacionEstandarTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacionEstandarTotal.Location = New System.Drawing.Point(6, 234)
        Me.txtPuntuacionEstandarTotal.Name = "txtPuntuacionEstandarTotal"
        Me.txtPuntuacionEstandarTotal.ReadOnly = True
        Me.txtPuntuacionEstandarTotal.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacionEstandarTotal.TabIndex = 19
        Me.txtPuntuacionEstandarTotal.Text = "0"
        Me.txtPuntuacionEstandarTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIndiceDeCalidadDeVida
        '
        Me.txtIndiceDeCalidadDeVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndiceDeCalidadDeVida.Location = New System.Drawing.Point(6, 266)
        Me.txtIndiceDeCalidadDeVida.Name = "txtIndiceDeCalidadDeVida"
        Me.txtIndiceDeCalidadDeVida.ReadOnly = True
        Me.txtIndiceDeCalidadDeVida.Size = New System.Drawing.Size(100, 26)
        Me.txtIndiceDeCalidadDeVida.TabIndex = 21
        Me.txtIndiceDeCalidadDeVida.Text = "0"
        Me.txtIndiceDeCalidadDeVida.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPercentilDelIndiceDeCalidadDeVida
        '
        Me.lblPercentilDelIndiceDeCalidadDeVida.AutoSize = True
        Me.lblPercentilDelIndiceDeCalidadDeVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentilDelIndiceDeCalidadDeVida.Location = New System.Drawing.Point(113, 304)
        Me.lblPercentilDelIndiceDeCalidadDeVida.Name = "lblPercentilDelIndiceDeCalidadDeVida"
        Me.lblPercentilDelIndiceDeCalidadDeVida.Size = New System.Drawing.Size(316, 20)
        Me.lblPercentilDelIndiceDeCalidadDeVida.TabIndex = 22
        Me.lblPercentilDelIndiceDeCalidadDeVida.Text = "Percentil del Index de Qualitat de Vida"
        Me.lblPercentilDelIndiceDeCalidadDeVida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIndiceDeCalidadDeVida
        '
        Me.lblIndiceDeCalidadDeVida.AutoSize = True
        Me.lblIndiceDeCalidadDeVida.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndiceDeCalidadDeVida.Location = New System.Drawing.Point(113, 272)
        Me.lblIndiceDeCalidadDeVida.Name = "lblIndiceDeCalidadDeVida"
        Me.lblIndiceDeCalidadDeVida.Size = New System.Drawing.Size(263, 20)
        Me.lblIndiceDeCalidadDeVida.TabIndex = 20
        Me.lblIndiceDeCalidadDeVida.Text = "INDEX DE QUALITAT DE VIDA"
        Me.lblIndiceDeCalidadDeVida.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPuntuacionEstandarTotal
        '
        Me.lblPuntuacionEstandarTotal.AutoSize = True
        Me.lblPuntuacionEstandarTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionEstandarTotal.Location = New System.Drawing.Point(113, 240)
        Me.lblPuntuacionEstandarTotal.Name = "lblPuntuacionEstandarTotal"
        Me.lblPuntuacionEstandarTotal.Size = New System.Drawing.Size(288, 20)
        Me.lblPuntuacionEstandarTotal.TabIndex = 18
        Me.lblPuntuacionEstandarTotal.Text = "Puntuació Standard TOTAL (suma)"
        Me.lblPuntuacionEstandarTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCalcular
        '
        Me.cmdCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCalcular.Image = My.Resources.Resources.calc_48x48
        Me.cmdCalcular.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCalcular.Location = New System.Drawing.Point(6, 330)
        Me.cmdCalcular.Name = "cmdCalcular"
        Me.cmdCalcular.Size = New System.Drawing.Size(83, 75)
        Me.cmdCalcular.TabIndex = 17
        Me.cmdCalcular.Text = "CALCULAR"
        Me.cmdCalcular.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCalcular.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbD)
        Me.Panel1.Controls.Add(Me.rbC)
        Me.Panel1.Controls.Add(Me.rbB)
        Me.Panel1.Controls.Add(Me.rbA)
        Me.Panel1.Location = New System.Drawing.Point(926, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(83, 100)
        Me.Panel1.TabIndex = 16
        '
        'rbD
        '
        Me.rbD.AutoSize = True
        Me.rbD.Location = New System.Drawing.Point(3, 77)
        Me.rbD.Name = "rbD"
        Me.rbD.Size = New System.Drawing.Size(66, 17)
        Me.rbD.TabIndex = 8
        Me.rbD.Text = "Barem D"
        Me.rbD.UseVisualStyleBackColor = True
        '
        'rbC
        '
        Me.rbC.AutoSize = True
        Me.rbC.Location = New System.Drawing.Point(3, 54)
        Me.rbC.Name = "rbC"
        Me.rbC.Size = New System.Drawing.Size(65, 17)
        Me.rbC.TabIndex = 7
        Me.rbC.Text = "Barem C"
        Me.rbC.UseVisualStyleBackColor = True
        '
        'rbB
        '
        Me.rbB.AutoSize = True
        Me.rbB.Location = New System.Drawing.Point(3, 31)
        Me.rbB.Name = "rbB"
        Me.rbB.Size = New System.Drawing.Size(65, 17)
        Me.rbB.TabIndex = 6
        Me.rbB.Text = "Barem B"
        Me.rbB.UseVisualStyleBackColor = True
        '
        'rbA
        '
        Me.rbA.AutoSize = True
        Me.rbA.Checked = True
        Me.rbA.Location = New System.Drawing.Point(3, 8)
        Me.rbA.Name = "rbA"
        Me.rbA.Size = New System.Drawing.Size(65, 17)
        Me.rbA.TabIndex = 5
        Me.rbA.TabStop = True
        Me.rbA.Text = "Barem A"
        Me.rbA.UseVisualStyleBackColor = True
        '
        'grdResultados
        '
        Me.grdResultados.AllowUserToAddRows = False
        Me.grdResultados.AllowUserToDeleteRows = False
        Me.grdResultados.AllowUserToResizeColumns = False
        Me.grdResultados.AllowUserToResizeRows = False
        Me.grdResultados.AutoGenerateColumns = False
        Me.grdResultados.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdResultados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdResultados.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.DimensionesDataGridViewTextBoxColumn, Me.PdtDataGridViewTextBoxColumn, Me.PestandarDataGridViewTextBoxColumn, Me.PdimensionesDataGridViewTextBoxColumn})
        Me.grdResultados.DataMember = "seccion1a"
        Me.grdResultados.DataSource = Me.dsResultados
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdResultados.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdResultados.Location = New System.Drawing.Point(6, 6)
        Me.grdResultados.Name = "grdResultados"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdResultados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdResultados.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grdResultados.Size = New System.Drawing.Size(904, 222)
        Me.grdResultados.TabIndex = 15
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "dimensiones"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column1.HeaderText = "Dimensions de qualitat de vida"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 215
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.DataPropertyName = "pdt"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column2.HeaderText = "Puntuacions directes totals"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 215
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column3.DataPropertyName = "pestandar"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column3.HeaderText = "Puntuacions estàndard"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 215
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column4.DataPropertyName = "pdimensiones"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column4.HeaderText = "Percentils de les dimensions"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 215
        '
        'DimensionesDataGridViewTextBoxColumn
        '
        Me.DimensionesDataGridViewTextBoxColumn.DataPropertyName = "dimensiones"
        Me.DimensionesDataGridViewTextBoxColumn.HeaderText = "dimensiones"
        Me.DimensionesDataGridViewTextBoxColumn.Name = "DimensionesDataGridViewTextBoxColumn"
        '
        'PdtDataGridViewTextBoxColumn
        '
        Me.PdtDataGridViewTextBoxColumn.DataPropertyName = "pdt"
        Me.PdtDataGridViewTextBoxColumn.HeaderText = "pdt"
        Me.PdtDataGridViewTextBoxColumn.Name = "PdtDataGridViewTextBoxColumn"
        '
        'PestandarDataGridViewTextBoxColumn
        '
        Me.PestandarDataGridViewTextBoxColumn.DataPropertyName = "pestandar"
        Me.PestandarDataGridViewTextBoxColumn.HeaderText = "pestandar"
        Me.PestandarDataGridViewTextBoxColumn.Name = "PestandarDataGridViewTextBoxColumn"
        '
        'PdimensionesDataGridViewTextBoxColumn
        '
        Me.PdimensionesDataGridViewTextBoxColumn.DataPropertyName = "pdimensiones"
        Me.PdimensionesDataGridViewTextBoxColumn.HeaderText = "pdimensiones"
        Me.PdimensionesDataGridViewTextBoxColumn.Name = "PdimensionesDataGridViewTextBoxColumn"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage12.Controls.Add(Me.pbPerfil)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1020, 473)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Perfil de qualitat de vida"
        '
        'pbPerfil
        '
        Me.pbPerfil.Image = CType(resources.GetObject("pbPerfil.Image"), System.Drawing.Image)
        Me.pbPerfil.Location = New System.Drawing.Point(150, 4)
        Me.pbPerfil.Name = "pbPerfil"
        Me.pbPerfil.Size = New System.Drawing.Size(721, 467)
        Me.pbPerfil.TabIndex = 2
        Me.pbPerfil.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.txtPuntuacion8)
        Me.TabPage8.Controls.Add(Me.lblPuntuacionDirectaTotal8)
        Me.TabPage8.Controls.Add(Me.grdFicha8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Derechos"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'txtPuntuacion8
        '
        Me.txtPuntuacion8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion8.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion8.Name = "txtPuntuacion8"
        Me.txtPuntuacion8.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion8.TabIndex = 7
        Me.txtPuntuacion8.Text = "0"
        Me.txtPuntuacion8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal8
        '
        Me.lblPuntuacionDirectaTotal8.AutoSize = True
        Me.lblPuntuacionDirectaTotal8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal8.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal8.Name = "lblPuntuacionDirectaTotal8"
        Me.lblPuntuacionDirectaTotal8.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal8.TabIndex = 6
        Me.lblPuntuacionDirectaTotal8.Text = "Puntuación directa TOTAL"
        '
        'grdFicha8
        '
        Me.grdFicha8.AllowUserToAddRows = False
        Me.grdFicha8.AllowUserToDeleteRows = False
        Me.grdFicha8.AllowUserToResizeColumns = False
        Me.grdFicha8.AllowUserToResizeRows = False
        Me.grdFicha8.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha8.CausesValidation = False
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha8.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.grdFicha8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewCheckBoxColumn26, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha8.DefaultCellStyle = DataGridViewCellStyle10
        Me.grdFicha8.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha8.MultiSelect = False
        Me.grdFicha8.Name = "grdFicha8"
        Me.grdFicha8.ReadOnly = True
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha8.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdFicha8.RowHeadersVisible = False
        Me.grdFicha8.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha8.TabIndex = 5
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "numero"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn13.Frozen = True
        Me.DataGridViewTextBoxColumn13.HeaderText = ""
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 30
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn14.HeaderText = ""
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn25.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn25.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        Me.DataGridViewCheckBoxColumn25.ReadOnly = True
        Me.DataGridViewCheckBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn25.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn25.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn25.Width = 70
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn26.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn26.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        Me.DataGridViewCheckBoxColumn26.ReadOnly = True
        Me.DataGridViewCheckBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn26.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn26.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn26.Width = 70
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn27.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn27.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        Me.DataGridViewCheckBoxColumn27.ReadOnly = True
        Me.DataGridViewCheckBoxColumn27.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn27.ToolTipText = "Algunas veces"
        Me.DataGridViewCheckBoxColumn27.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn27.Width = 70
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn28.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn28.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        Me.DataGridViewCheckBoxColumn28.ReadOnly = True
        Me.DataGridViewCheckBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn28.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn28.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn28.Width = 70
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.txtPuntuacion7)
        Me.TabPage7.Controls.Add(Me.lblPuntuacionDirectaTotal7)
        Me.TabPage7.Controls.Add(Me.grdFicha7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Inclusión social"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'txtPuntuacion7
        '
        Me.txtPuntuacion7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion7.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion7.Name = "txtPuntuacion7"
        Me.txtPuntuacion7.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion7.TabIndex = 7
        Me.txtPuntuacion7.Text = "0"
        Me.txtPuntuacion7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal7
        '
        Me.lblPuntuacionDirectaTotal7.AutoSize = True
        Me.lblPuntuacionDirectaTotal7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal7.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal7.Name = "lblPuntuacionDirectaTotal7"
        Me.lblPuntuacionDirectaTotal7.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal7.TabIndex = 6
        Me.lblPuntuacionDirectaTotal7.Text = "Puntuación directa TOTAL"
        '
        'grdFicha7
        '
        Me.grdFicha7.AllowUserToAddRows = False
        Me.grdFicha7.AllowUserToDeleteRows = False
        Me.grdFicha7.AllowUserToResizeColumns = False
        Me.grdFicha7.AllowUserToResizeRows = False
        Me.grdFicha7.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha7.CausesValidation = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha7.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdFicha7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewCheckBoxColumn24})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha7.DefaultCellStyle = DataGridViewCellStyle14
        Me.grdFicha7.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha7.MultiSelect = False
        Me.grdFicha7.Name = "grdFicha7"
        Me.grdFicha7.ReadOnly = True
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha7.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.grdFicha7.RowHeadersVisible = False
        Me.grdFicha7.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha7.TabIndex = 5
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "numero"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn11.Frozen = True
        Me.DataGridViewTextBoxColumn11.HeaderText = ""
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 30
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn12.HeaderText = ""
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn21.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn21.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.ReadOnly = True
        Me.DataGridViewCheckBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn21.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn21.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn21.Width = 70
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn22.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn22.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        Me.DataGridViewCheckBoxColumn22.ReadOnly = True
        Me.DataGridViewCheckBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn22.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn22.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn22.Width = 70
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn23.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn23.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        Me.DataGridViewCheckBoxColumn23.ReadOnly = True
        Me.DataGridViewCheckBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn23.ToolTipText = "Algunas veces"
        Me.DataGridViewCheckBoxColumn23.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn23.Width = 70
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn24.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn24.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        Me.DataGridViewCheckBoxColumn24.ReadOnly = True
        Me.DataGridViewCheckBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn24.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn24.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn24.Width = 70
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.txtPuntuacion6)
        Me.TabPage6.Controls.Add(Me.lblPuntuacionDirectaTotal6)
        Me.TabPage6.Controls.Add(Me.grdFicha6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Autodeterminación"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtPuntuacion6
        '
        Me.txtPuntuacion6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion6.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion6.Name = "txtPuntuacion6"
        Me.txtPuntuacion6.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion6.TabIndex = 7
        Me.txtPuntuacion6.Text = "0"
        Me.txtPuntuacion6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal6
        '
        Me.lblPuntuacionDirectaTotal6.AutoSize = True
        Me.lblPuntuacionDirectaTotal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal6.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal6.Name = "lblPuntuacionDirectaTotal6"
        Me.lblPuntuacionDirectaTotal6.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal6.TabIndex = 6
        Me.lblPuntuacionDirectaTotal6.Text = "Puntuación directa TOTAL"
        '
        'grdFicha6
        '
        Me.grdFicha6.AllowUserToAddRows = False
        Me.grdFicha6.AllowUserToDeleteRows = False
        Me.grdFicha6.AllowUserToResizeColumns = False
        Me.grdFicha6.AllowUserToResizeRows = False
        Me.grdFicha6.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha6.CausesValidation = False
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.grdFicha6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha6.DefaultCellStyle = DataGridViewCellStyle18
        Me.grdFicha6.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha6.MultiSelect = False
        Me.grdFicha6.Name = "grdFicha6"
        Me.grdFicha6.ReadOnly = True
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha6.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.grdFicha6.RowHeadersVisible = False
        Me.grdFicha6.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha6.TabIndex = 5
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "numero"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn9.Frozen = True
        Me.DataGridViewTextBoxColumn9.HeaderText = ""
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 30
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn10.HeaderText = ""
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn17.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn17.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        Me.DataGridViewCheckBoxColumn17.ReadOnly = True
        Me.DataGridViewCheckBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn17.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn17.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn17.Width = 70
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn18.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn18.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        Me.DataGridViewCheckBoxColumn18.ReadOnly = True
        Me.DataGridViewCheckBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn18.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn18.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn18.Width = 70
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn19.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn19.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        Me.DataGridViewCheckBoxColumn19.ReadOnly = True
        Me.DataGridViewCheckBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn19.ToolTipText = "Algunas veces"
        Me.DataGridViewCheckBoxColumn19.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn19.Width = 70
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn20.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn20.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        Me.DataGridViewCheckBoxColumn20.ReadOnly = True
        Me.DataGridViewCheckBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn20.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn20.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn20.Width = 70
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.txtPuntuacion5)
        Me.TabPage5.Controls.Add(Me.lblPuntuacionDirectaTotal5)
        Me.TabPage5.Controls.Add(Me.grdFicha5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Bienestar físico"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtPuntuacion5
        '
        Me.txtPuntuacion5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion5.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion5.Name = "txtPuntuacion5"
        Me.txtPuntuacion5.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion5.TabIndex = 7
        Me.txtPuntuacion5.Text = "0"
        Me.txtPuntuacion5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal5
        '
        Me.lblPuntuacionDirectaTotal5.AutoSize = True
        Me.lblPuntuacionDirectaTotal5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal5.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal5.Name = "lblPuntuacionDirectaTotal5"
        Me.lblPuntuacionDirectaTotal5.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal5.TabIndex = 6
        Me.lblPuntuacionDirectaTotal5.Text = "Puntuación directa TOTAL"
        '
        'grdFicha5
        '
        Me.grdFicha5.AllowUserToAddRows = False
        Me.grdFicha5.AllowUserToDeleteRows = False
        Me.grdFicha5.AllowUserToResizeColumns = False
        Me.grdFicha5.AllowUserToResizeRows = False
        Me.grdFicha5.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha5.CausesValidation = False
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.grdFicha5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha5.DefaultCellStyle = DataGridViewCellStyle22
        Me.grdFicha5.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha5.MultiSelect = False
        Me.grdFicha5.Name = "grdFicha5"
        Me.grdFicha5.ReadOnly = True
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha5.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.grdFicha5.RowHeadersVisible = False
        Me.grdFicha5.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha5.TabIndex = 5
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "numero"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn7.Frozen = True
        Me.DataGridViewTextBoxColumn7.HeaderText = ""
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 30
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn8.HeaderText = ""
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn13.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn13.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.ReadOnly = True
        Me.DataGridViewCheckBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn13.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn13.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn13.Width = 70
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn14.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn14.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.ReadOnly = True
        Me.DataGridViewCheckBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn14.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn14.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn14.Width = 70
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn15.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn15.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.ReadOnly = True
        Me.DataGridViewCheckBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn15.ToolTipText = "Algunas veces"
        Me.DataGridViewCheckBoxColumn15.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn15.Width = 70
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn16.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn16.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.DataGridViewCheckBoxColumn16.ReadOnly = True
        Me.DataGridViewCheckBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn16.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn16.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn16.Width = 70
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.txtPuntuacion4)
        Me.TabPage4.Controls.Add(Me.lblPuntuacionDirectaTotal4)
        Me.TabPage4.Controls.Add(Me.grdFicha4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Desarrollo personal"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtPuntuacion4
        '
        Me.txtPuntuacion4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion4.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion4.Name = "txtPuntuacion4"
        Me.txtPuntuacion4.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion4.TabIndex = 7
        Me.txtPuntuacion4.Text = "0"
        Me.txtPuntuacion4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal4
        '
        Me.lblPuntuacionDirectaTotal4.AutoSize = True
        Me.lblPuntuacionDirectaTotal4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal4.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal4.Name = "lblPuntuacionDirectaTotal4"
        Me.lblPuntuacionDirectaTotal4.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal4.TabIndex = 6
        Me.lblPuntuacionDirectaTotal4.Text = "Puntuación directa TOTAL"
        '
        'grdFicha4
        '
        Me.grdFicha4.AllowUserToAddRows = False
        Me.grdFicha4.AllowUserToDeleteRows = False
        Me.grdFicha4.AllowUserToResizeColumns = False
        Me.grdFicha4.AllowUserToResizeRows = False
        Me.grdFicha4.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha4.CausesValidation = False
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.grdFicha4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12})
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha4.DefaultCellStyle = DataGridViewCellStyle26
        Me.grdFicha4.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha4.MultiSelect = False
        Me.grdFicha4.Name = "grdFicha4"
        Me.grdFicha4.ReadOnly = True
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha4.RowHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.grdFicha4.RowHeadersVisible = False
        Me.grdFicha4.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha4.TabIndex = 5
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "numero"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle28
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = ""
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 30
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn6.HeaderText = ""
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn9.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn9.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.ReadOnly = True
        Me.DataGridViewCheckBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn9.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn9.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn9.Width = 70
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn10.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn10.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.ReadOnly = True
        Me.DataGridViewCheckBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn10.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn10.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn10.Width = 70
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn11.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn11.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.ReadOnly = True
        Me.DataGridViewCheckBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn11.ToolTipText = "Algunas veces"
        Me.DataGridViewCheckBoxColumn11.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn11.Width = 70
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn12.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn12.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.ReadOnly = True
        Me.DataGridViewCheckBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn12.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn12.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn12.Width = 70
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.txtPuntuacion3)
        Me.TabPage3.Controls.Add(Me.lblPuntuacionDirectaTotal3)
        Me.TabPage3.Controls.Add(Me.grdFicha3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Bienestar material"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtPuntuacion3
        '
        Me.txtPuntuacion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion3.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion3.Name = "txtPuntuacion3"
        Me.txtPuntuacion3.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion3.TabIndex = 7
        Me.txtPuntuacion3.Text = "0"
        Me.txtPuntuacion3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal3
        '
        Me.lblPuntuacionDirectaTotal3.AutoSize = True
        Me.lblPuntuacionDirectaTotal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal3.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal3.Name = "lblPuntuacionDirectaTotal3"
        Me.lblPuntuacionDirectaTotal3.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal3.TabIndex = 6
        Me.lblPuntuacionDirectaTotal3.Text = "Puntuación directa TOTAL"
        '
        'grdFicha3
        '
        Me.grdFicha3.AllowUserToAddRows = False
        Me.grdFicha3.AllowUserToDeleteRows = False
        Me.grdFicha3.AllowUserToResizeColumns = False
        Me.grdFicha3.AllowUserToResizeRows = False
        Me.grdFicha3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha3.CausesValidation = False
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.grdFicha3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8})
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha3.DefaultCellStyle = DataGridViewCellStyle30
        Me.grdFicha3.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha3.MultiSelect = False
        Me.grdFicha3.Name = "grdFicha3"
        Me.grdFicha3.ReadOnly = True
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha3.RowHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.grdFicha3.RowHeadersVisible = False
        Me.grdFicha3.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha3.TabIndex = 5
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "numero"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle32
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn4.HeaderText = ""
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn5.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn5.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        Me.DataGridViewCheckBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn5.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn5.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn5.Width = 70
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn6.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn6.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        Me.DataGridViewCheckBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn6.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn6.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn6.Width = 70
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn7.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn7.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        Me.DataGridViewCheckBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn7.ToolTipText = "Algunas veces"
        Me.DataGridViewCheckBoxColumn7.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn7.Width = 70
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn8.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn8.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        Me.DataGridViewCheckBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn8.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn8.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn8.Width = 70
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.txtPuntuacion2)
        Me.TabPage2.Controls.Add(Me.lblPuntuacionDirectaTotal2)
        Me.TabPage2.Controls.Add(Me.grdFicha2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Relaciones interpersonales"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtPuntuacion2
        '
        Me.txtPuntuacion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion2.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion2.Name = "txtPuntuacion2"
        Me.txtPuntuacion2.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion2.TabIndex = 7
        Me.txtPuntuacion2.Text = "0"
        Me.txtPuntuacion2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal2
        '
        Me.lblPuntuacionDirectaTotal2.AutoSize = True
        Me.lblPuntuacionDirectaTotal2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal2.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal2.Name = "lblPuntuacionDirectaTotal2"
        Me.lblPuntuacionDirectaTotal2.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal2.TabIndex = 6
        Me.lblPuntuacionDirectaTotal2.Text = "Puntuación directa TOTAL"
        '
        'grdFicha2
        '
        Me.grdFicha2.AllowUserToAddRows = False
        Me.grdFicha2.AllowUserToDeleteRows = False
        Me.grdFicha2.AllowUserToResizeColumns = False
        Me.grdFicha2.AllowUserToResizeRows = False
        Me.grdFicha2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha2.CausesValidation = False
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.grdFicha2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4})
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha2.DefaultCellStyle = DataGridViewCellStyle34
        Me.grdFicha2.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha2.MultiSelect = False
        Me.grdFicha2.Name = "grdFicha2"
        Me.grdFicha2.ReadOnly = True
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha2.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.grdFicha2.RowHeadersVisible = False
        Me.grdFicha2.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha2.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "numero"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = ""
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "texto"
        Me.DataGridViewTextBoxColumn2.HeaderText = ""
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "uno"
        Me.DataGridViewCheckBoxColumn1.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "S o CS"
        Me.DataGridViewCheckBoxColumn1.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.ToolTipText = "Siempre o Casi siempre"
        Me.DataGridViewCheckBoxColumn1.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn1.Width = 70
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "dos"
        Me.DataGridViewCheckBoxColumn2.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Frec"
        Me.DataGridViewCheckBoxColumn2.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.ToolTipText = "Frecuentemente"
        Me.DataGridViewCheckBoxColumn2.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn2.Width = 70
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "tres"
        Me.DataGridViewCheckBoxColumn3.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "AV"
        Me.DataGridViewCheckBoxColumn3.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn3.ToolTipText = "A veces"
        Me.DataGridViewCheckBoxColumn3.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn3.Width = 70
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "cuatro"
        Me.DataGridViewCheckBoxColumn4.FalseValue = "0"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "N o CN"
        Me.DataGridViewCheckBoxColumn4.MinimumWidth = 10
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        Me.DataGridViewCheckBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn4.ToolTipText = "Nunca o Casi nunca"
        Me.DataGridViewCheckBoxColumn4.TrueValue = "1"
        Me.DataGridViewCheckBoxColumn4.Width = 70
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.txtPuntuacion1)
        Me.TabPage1.Controls.Add(Me.lblPuntuacionDirectaTotal1)
        Me.TabPage1.Controls.Add(Me.grdFicha1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1034, 505)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bienestar emocional"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtPuntuacion1
        '
        Me.txtPuntuacion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPuntuacion1.Location = New System.Drawing.Point(915, 266)
        Me.txtPuntuacion1.Name = "txtPuntuacion1"
        Me.txtPuntuacion1.Size = New System.Drawing.Size(100, 26)
        Me.txtPuntuacion1.TabIndex = 4
        Me.txtPuntuacion1.Text = "0"
        Me.txtPuntuacion1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPuntuacionDirectaTotal1
        '
        Me.lblPuntuacionDirectaTotal1.AutoSize = True
        Me.lblPuntuacionDirectaTotal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuntuacionDirectaTotal1.Location = New System.Drawing.Point(689, 269)
        Me.lblPuntuacionDirectaTotal1.Name = "lblPuntuacionDirectaTotal1"
        Me.lblPuntuacionDirectaTotal1.Size = New System.Drawing.Size(219, 20)
        Me.lblPuntuacionDirectaTotal1.TabIndex = 3
        Me.lblPuntuacionDirectaTotal1.Text = "Puntuación directa TOTAL"
        '
        'grdFicha1
        '
        Me.grdFicha1.AllowUserToAddRows = False
        Me.grdFicha1.AllowUserToDeleteRows = False
        Me.grdFicha1.AllowUserToResizeColumns = False
        Me.grdFicha1.AllowUserToResizeRows = False
        Me.grdFicha1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.grdFicha1.CausesValidation = False
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle37.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle37
        Me.grdFicha1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdFicha1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.orden, Me.texto, Me.uno, Me.dos, Me.tres, Me.cuatro})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdFicha1.DefaultCellStyle = DataGridViewCellStyle38
        Me.grdFicha1.Location = New System.Drawing.Point(3, 3)
        Me.grdFicha1.MultiSelect = False
        Me.grdFicha1.Name = "grdFicha1"
        Me.grdFicha1.ReadOnly = True
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdFicha1.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.grdFicha1.RowHeadersVisible = False
        Me.grdFicha1.RowHeadersWidth = 4
        Me.grdFicha1.Size = New System.Drawing.Size(1028, 243)
        Me.grdFicha1.TabIndex = 0
        '
        'orden
        '
        Me.orden.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.orden.DataPropertyName = "numero"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden.DefaultCellStyle = DataGridViewCellStyle40
        Me.orden.Frozen = True
        Me.orden.HeaderText = ""
        Me.orden.Name = "orden"
        Me.orden.ReadOnly = True
        Me.orden.Width = 30
        '
        'texto
        '
        Me.texto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.texto.DataPropertyName = "texto"
        Me.texto.HeaderText = ""
        Me.texto.Name = "texto"
        Me.texto.ReadOnly = True
        '
        'uno
        '
        Me.uno.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.uno.DataPropertyName = "uno"
        Me.uno.FalseValue = "0"
        Me.uno.FillWeight = 77.49467!
        Me.uno.HeaderText = "S o CS"
        Me.uno.MinimumWidth = 10
        Me.uno.Name = "uno"
        Me.uno.ReadOnly = True
        Me.uno.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.uno.ToolTipText = "Siempre o Casi siempre"
        Me.uno.TrueValue = "1"
        Me.uno.Width = 70
        '
        'dos
        '
        Me.dos.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.dos.DataPropertyName = "dos"
        Me.dos.FalseValue = "0"
        Me.dos.FillWeight = 88.56532!
        Me.dos.HeaderText = "Frec"
        Me.dos.MinimumWidth = 10
        Me.dos.Name = "dos"
        Me.dos.ReadOnly = True
        Me.dos.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dos.ToolTipText = "Frecuentemente"
        Me.dos.TrueValue = "1"
        Me.dos.Width = 70
        '
        'tres
        '
        Me.tres.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.tres.DataPropertyName = "tres"
        Me.tres.FalseValue = "0"
        Me.tres.FillWeight = 104.9077!
        Me.tres.HeaderText = "AV"
        Me.tres.MinimumWidth = 10
        Me.tres.Name = "tres"
        Me.tres.ReadOnly = True
        Me.tres.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.tres.ToolTipText = "A veces"
        Me.tres.TrueValue = "1"
        Me.tres.Width = 70
        '
        'cuatro
        '
        Me.cuatro.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.cuatro.DataPropertyName = "cuatro"
        Me.cuatro.FalseValue = "0"
        Me.cuatro.FillWeight = 129.0323!
        Me.cuatro.HeaderText = "N o CN"
        Me.cuatro.MinimumWidth = 10
        Me.cuatro.Name = "cuatro"
        Me.cuatro.ReadOnly = True
        Me.cuatro.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cuatro.ToolTipText = "Nunca o Casi Nunca"
        Me.cuatro.TrueValue = "1"
        Me.cuatro.Width = 70
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1042, 534)
        Me.TabControl1.TabIndex = 1
        '
        'frmCalvolor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(162, Byte), Integer), CType(CType(193, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1042, 558)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmCalvolor"
        Me.Text = "Escala Calvolor"
        CType(Me.imagenesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsImagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seccion1aBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsResultados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.tabResultados.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grdResultados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        CType(Me.pbPerfil, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.grdFicha8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.grdFicha7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.grdFicha6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.grdFicha5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.grdFicha4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.grdFicha3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdFicha2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdFicha1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
