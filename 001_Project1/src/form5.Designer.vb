Partial Class form5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form5))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar
        Me.MonthCalendar6 = New System.Windows.Forms.MonthCalendar
        Me.Label19 = New System.Windows.Forms.Label
        Me.MonthCalendar5 = New System.Windows.Forms.MonthCalendar
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuCiclo = New System.Windows.Forms.ToolStripMenuItem
        Me.HoyMenstruéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.sep = New System.Windows.Forms.ToolStripSeparator
        Me.DíasDeMenstruaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TiempoDeEmbarazoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SiYaNoMestruasMásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOp = New System.Windows.Forms.ToolStripMenuItem
        Me.NivelDeEnergiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DinámicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SociableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BajoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NuloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.sep2 = New System.Windows.Forms.ToolStripSeparator
        Me.EmocionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TranquilidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArmoniaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnfadoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IrritabilidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AfectoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InstintosMaternalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntuicionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FacultadesSiquicasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaludToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FatigaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CalidadDeSueñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TranquiloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IntranquiloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AntojoDeAlimentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CambiosFisicosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SexualidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÉroticaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SensualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExigenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AgresivaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NulaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CariñosaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProtectoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LujuriosaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiarioDeSueñosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RelacionesSexualesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InteraccionConHombreMujeresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ColoresiNtensosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnimalesDeIndoleMágicoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PofeicosOPsiquicosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecurrentesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MiedosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConFamiliaresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManifestacionesExternasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreatividadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActividadesDeportivasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfianzaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CapacidadOrganizativaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConcentraciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FacultadParaAfrontarSituacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FormasDeVestirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog
        Me.CommonDialog1Font = New System.Windows.Forms.FontDialog
        Me.CommonDialog1Color = New System.Windows.Forms.ColorDialog
        Me.CommonDialog1Print = New System.Windows.Forms.PrintDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.CMDialog1Open = New System.Windows.Forms.OpenFileDialog
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.MonthCalendar3 = New System.Windows.Forms.MonthCalendar
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.MonthCalendar4 = New System.Windows.Forms.MonthCalendar
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Moccasin
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(134, 335)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 65
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "La luna según el día")
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(19, 148)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(121, 20)
        Me.TextBox5.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.TextBox5, "escribí tu contraseña...")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(169, 382)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 19)
        Me.Label17.TabIndex = 84
        Me.Label17.Text = "Salir"
        Me.ToolTip1.SetToolTip(Me.Label17, "Salís de la Agenda")
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(12, 80)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.ShowTodayCircle = False
        Me.MonthCalendar2.TabIndex = 100
        Me.MonthCalendar2.TitleBackColor = System.Drawing.Color.Silver
        Me.MonthCalendar2.TitleForeColor = System.Drawing.Color.Red
        Me.ToolTip1.SetToolTip(Me.MonthCalendar2, "Seleccioná el día que queres agendar")
        Me.MonthCalendar2.Visible = False
        '
        'MonthCalendar6
        '
        Me.MonthCalendar6.Location = New System.Drawing.Point(13, 82)
        Me.MonthCalendar6.Name = "MonthCalendar6"
        Me.MonthCalendar6.TabIndex = 115
        Me.MonthCalendar6.TitleBackColor = System.Drawing.Color.LightSteelBlue
        Me.MonthCalendar6.TitleForeColor = System.Drawing.Color.Black
        Me.ToolTip1.SetToolTip(Me.MonthCalendar6, "Buscá por Fecha")
        Me.MonthCalendar6.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(122, 382)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 19)
        Me.Label19.TabIndex = 141
        Me.Label19.Text = "Ayuda"
        Me.ToolTip1.SetToolTip(Me.Label19, "Ayuda según donde estas trabajando")
        '
        'MonthCalendar5
        '
        Me.MonthCalendar5.Location = New System.Drawing.Point(13, 79)
        Me.MonthCalendar5.Name = "MonthCalendar5"
        Me.MonthCalendar5.TabIndex = 114
        Me.MonthCalendar5.TitleBackColor = System.Drawing.Color.LightSteelBlue
        Me.ToolTip1.SetToolTip(Me.MonthCalendar5, "Agendas por fecha...")
        Me.MonthCalendar5.Visible = False
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCiclo, Me.mnuOp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(206, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'mnuCiclo
        '
        Me.mnuCiclo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoyMenstruéToolStripMenuItem, Me.sep, Me.DíasDeMenstruaciónToolStripMenuItem, Me.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem, Me.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem, Me.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem, Me.TiempoDeEmbarazoToolStripMenuItem, Me.SiYaNoMestruasMásToolStripMenuItem})
        Me.mnuCiclo.Enabled = False
        Me.mnuCiclo.Font = New System.Drawing.Font("Perpetua", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuCiclo.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuCiclo.Name = "mnuCiclo"
        Me.mnuCiclo.Size = New System.Drawing.Size(101, 20)
        Me.mnuCiclo.Text = "Ciclo Menstrual"
        '
        'HoyMenstruéToolStripMenuItem
        '
        Me.HoyMenstruéToolStripMenuItem.CheckOnClick = True
        Me.HoyMenstruéToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HoyMenstruéToolStripMenuItem.Name = "HoyMenstruéToolStripMenuItem"
        Me.HoyMenstruéToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.HoyMenstruéToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.HoyMenstruéToolStripMenuItem.Text = "Hoy menstrué"
        '
        'sep
        '
        Me.sep.Name = "sep"
        Me.sep.Size = New System.Drawing.Size(292, 6)
        '
        'DíasDeMenstruaciónToolStripMenuItem
        '
        Me.DíasDeMenstruaciónToolStripMenuItem.CheckOnClick = True
        Me.DíasDeMenstruaciónToolStripMenuItem.Name = "DíasDeMenstruaciónToolStripMenuItem"
        Me.DíasDeMenstruaciónToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DíasDeMenstruaciónToolStripMenuItem.Text = "Días de Menstruación"
        '
        'DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem
        '
        Me.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.CheckOnClick = True
        Me.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Name = "DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem"
        Me.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DasEntreLaMenstruaciónLaOvulaciónToolStripMenuItem.Text = "Días entre la Menstruación y la Ovulación"
        '
        'DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem
        '
        Me.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.CheckOnClick = True
        Me.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Name = "DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem"
        Me.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.DiasEntreLaMenstruaciónYLaOvulaciónToolStripMenuItem.Text = "Día de la ovulación"
        '
        'Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem
        '
        Me.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.CheckOnClick = True
        Me.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Name = "Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem"
        Me.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.Dias1EntreLaOvulaciónYLaMestruaciónToolStripMenuItem.Text = "Dias entre la Ovulación y la Menstruación"
        '
        'TiempoDeEmbarazoToolStripMenuItem
        '
        Me.TiempoDeEmbarazoToolStripMenuItem.CheckOnClick = True
        Me.TiempoDeEmbarazoToolStripMenuItem.Name = "TiempoDeEmbarazoToolStripMenuItem"
        Me.TiempoDeEmbarazoToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.TiempoDeEmbarazoToolStripMenuItem.Text = "Tiempo de embarazo"
        '
        'SiYaNoMestruasMásToolStripMenuItem
        '
        Me.SiYaNoMestruasMásToolStripMenuItem.CheckOnClick = True
        Me.SiYaNoMestruasMásToolStripMenuItem.Name = "SiYaNoMestruasMásToolStripMenuItem"
        Me.SiYaNoMestruasMásToolStripMenuItem.Size = New System.Drawing.Size(295, 22)
        Me.SiYaNoMestruasMásToolStripMenuItem.Text = "Si ya no menstruas más"
        '
        'mnuOp
        '
        Me.mnuOp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NivelDeEnergiaToolStripMenuItem, Me.sep2, Me.EmocionesToolStripMenuItem, Me.SaludToolStripMenuItem, Me.SexualidadToolStripMenuItem, Me.DiarioDeSueñosToolStripMenuItem, Me.ManifestacionesExternasToolStripMenuItem})
        Me.mnuOp.Enabled = False
        Me.mnuOp.Font = New System.Drawing.Font("Perpetua", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuOp.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuOp.Name = "mnuOp"
        Me.mnuOp.Size = New System.Drawing.Size(77, 20)
        Me.mnuOp.Text = "Cómo estás "
        '
        'NivelDeEnergiaToolStripMenuItem
        '
        Me.NivelDeEnergiaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DinámicoToolStripMenuItem, Me.SociableToolStripMenuItem, Me.BajoToolStripMenuItem, Me.NuloToolStripMenuItem})
        Me.NivelDeEnergiaToolStripMenuItem.Name = "NivelDeEnergiaToolStripMenuItem"
        Me.NivelDeEnergiaToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.NivelDeEnergiaToolStripMenuItem.Text = "Nivel de Energia"
        '
        'DinámicoToolStripMenuItem
        '
        Me.DinámicoToolStripMenuItem.CheckOnClick = True
        Me.DinámicoToolStripMenuItem.Name = "DinámicoToolStripMenuItem"
        Me.DinámicoToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.DinámicoToolStripMenuItem.Text = "Dinámico"
        '
        'SociableToolStripMenuItem
        '
        Me.SociableToolStripMenuItem.CheckOnClick = True
        Me.SociableToolStripMenuItem.Name = "SociableToolStripMenuItem"
        Me.SociableToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SociableToolStripMenuItem.Text = "Sociable"
        '
        'BajoToolStripMenuItem
        '
        Me.BajoToolStripMenuItem.CheckOnClick = True
        Me.BajoToolStripMenuItem.Name = "BajoToolStripMenuItem"
        Me.BajoToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.BajoToolStripMenuItem.Text = "Bajo"
        '
        'NuloToolStripMenuItem
        '
        Me.NuloToolStripMenuItem.CheckOnClick = True
        Me.NuloToolStripMenuItem.Name = "NuloToolStripMenuItem"
        Me.NuloToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.NuloToolStripMenuItem.Text = "Nulo"
        '
        'sep2
        '
        Me.sep2.Name = "sep2"
        Me.sep2.Size = New System.Drawing.Size(200, 6)
        '
        'EmocionesToolStripMenuItem
        '
        Me.EmocionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TranquilidadToolStripMenuItem, Me.ArmoniaToolStripMenuItem, Me.EnfadoToolStripMenuItem, Me.IrritabilidadToolStripMenuItem, Me.AfectoToolStripMenuItem, Me.InstintosMaternalesToolStripMenuItem, Me.IntuicionToolStripMenuItem, Me.FacultadesSiquicasToolStripMenuItem})
        Me.EmocionesToolStripMenuItem.Name = "EmocionesToolStripMenuItem"
        Me.EmocionesToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.EmocionesToolStripMenuItem.Text = "Emociones"
        '
        'TranquilidadToolStripMenuItem
        '
        Me.TranquilidadToolStripMenuItem.CheckOnClick = True
        Me.TranquilidadToolStripMenuItem.Name = "TranquilidadToolStripMenuItem"
        Me.TranquilidadToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TranquilidadToolStripMenuItem.Text = "Tranquilidad"
        '
        'ArmoniaToolStripMenuItem
        '
        Me.ArmoniaToolStripMenuItem.CheckOnClick = True
        Me.ArmoniaToolStripMenuItem.Name = "ArmoniaToolStripMenuItem"
        Me.ArmoniaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ArmoniaToolStripMenuItem.Text = "Armonia"
        '
        'EnfadoToolStripMenuItem
        '
        Me.EnfadoToolStripMenuItem.CheckOnClick = True
        Me.EnfadoToolStripMenuItem.Name = "EnfadoToolStripMenuItem"
        Me.EnfadoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EnfadoToolStripMenuItem.Text = "Enfado"
        '
        'IrritabilidadToolStripMenuItem
        '
        Me.IrritabilidadToolStripMenuItem.CheckOnClick = True
        Me.IrritabilidadToolStripMenuItem.Name = "IrritabilidadToolStripMenuItem"
        Me.IrritabilidadToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.IrritabilidadToolStripMenuItem.Text = "Irritabilidad"
        '
        'AfectoToolStripMenuItem
        '
        Me.AfectoToolStripMenuItem.CheckOnClick = True
        Me.AfectoToolStripMenuItem.Name = "AfectoToolStripMenuItem"
        Me.AfectoToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AfectoToolStripMenuItem.Text = "Afecto"
        '
        'InstintosMaternalesToolStripMenuItem
        '
        Me.InstintosMaternalesToolStripMenuItem.CheckOnClick = True
        Me.InstintosMaternalesToolStripMenuItem.Name = "InstintosMaternalesToolStripMenuItem"
        Me.InstintosMaternalesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.InstintosMaternalesToolStripMenuItem.Text = "Instintos Maternales"
        '
        'IntuicionToolStripMenuItem
        '
        Me.IntuicionToolStripMenuItem.CheckOnClick = True
        Me.IntuicionToolStripMenuItem.Name = "IntuicionToolStripMenuItem"
        Me.IntuicionToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.IntuicionToolStripMenuItem.Text = "Intuicion"
        '
        'FacultadesSiquicasToolStripMenuItem
        '
        Me.FacultadesSiquicasToolStripMenuItem.CheckOnClick = True
        Me.FacultadesSiquicasToolStripMenuItem.Name = "FacultadesSiquicasToolStripMenuItem"
        Me.FacultadesSiquicasToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FacultadesSiquicasToolStripMenuItem.Text = "facultades Siquicas"
        '
        'SaludToolStripMenuItem
        '
        Me.SaludToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FatigaToolStripMenuItem, Me.CalidadDeSueñoToolStripMenuItem, Me.AntojoDeAlimentosToolStripMenuItem, Me.CambiosFisicosToolStripMenuItem})
        Me.SaludToolStripMenuItem.Name = "SaludToolStripMenuItem"
        Me.SaludToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.SaludToolStripMenuItem.Text = "Salud"
        '
        'FatigaToolStripMenuItem
        '
        Me.FatigaToolStripMenuItem.CheckOnClick = True
        Me.FatigaToolStripMenuItem.Name = "FatigaToolStripMenuItem"
        Me.FatigaToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.FatigaToolStripMenuItem.Text = "Fatiga"
        '
        'CalidadDeSueñoToolStripMenuItem
        '
        Me.CalidadDeSueñoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TranquiloToolStripMenuItem, Me.IntranquiloToolStripMenuItem})
        Me.CalidadDeSueñoToolStripMenuItem.Name = "CalidadDeSueñoToolStripMenuItem"
        Me.CalidadDeSueñoToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CalidadDeSueñoToolStripMenuItem.Text = "Calidad de sueño"
        '
        'TranquiloToolStripMenuItem
        '
        Me.TranquiloToolStripMenuItem.CheckOnClick = True
        Me.TranquiloToolStripMenuItem.Name = "TranquiloToolStripMenuItem"
        Me.TranquiloToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.TranquiloToolStripMenuItem.Text = "Tranquilo"
        '
        'IntranquiloToolStripMenuItem
        '
        Me.IntranquiloToolStripMenuItem.CheckOnClick = True
        Me.IntranquiloToolStripMenuItem.Name = "IntranquiloToolStripMenuItem"
        Me.IntranquiloToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.IntranquiloToolStripMenuItem.Text = "Intranquilo"
        '
        'AntojoDeAlimentosToolStripMenuItem
        '
        Me.AntojoDeAlimentosToolStripMenuItem.CheckOnClick = True
        Me.AntojoDeAlimentosToolStripMenuItem.Name = "AntojoDeAlimentosToolStripMenuItem"
        Me.AntojoDeAlimentosToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.AntojoDeAlimentosToolStripMenuItem.Text = "Antojo de alimentos"
        '
        'CambiosFisicosToolStripMenuItem
        '
        Me.CambiosFisicosToolStripMenuItem.CheckOnClick = True
        Me.CambiosFisicosToolStripMenuItem.Name = "CambiosFisicosToolStripMenuItem"
        Me.CambiosFisicosToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.CambiosFisicosToolStripMenuItem.Text = "Cambios Fisicos"
        '
        'SexualidadToolStripMenuItem
        '
        Me.SexualidadToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActivaToolStripMenuItem, Me.PasivaToolStripMenuItem, Me.ÉroticaToolStripMenuItem, Me.SensualToolStripMenuItem, Me.ExigenteToolStripMenuItem, Me.AgresivaToolStripMenuItem, Me.NulaToolStripMenuItem, Me.CariñosaToolStripMenuItem, Me.ProtectoraToolStripMenuItem, Me.LujuriosaToolStripMenuItem})
        Me.SexualidadToolStripMenuItem.Name = "SexualidadToolStripMenuItem"
        Me.SexualidadToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.SexualidadToolStripMenuItem.Text = "Sexualidad"
        '
        'ActivaToolStripMenuItem
        '
        Me.ActivaToolStripMenuItem.CheckOnClick = True
        Me.ActivaToolStripMenuItem.Name = "ActivaToolStripMenuItem"
        Me.ActivaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ActivaToolStripMenuItem.Text = "Activa"
        '
        'PasivaToolStripMenuItem
        '
        Me.PasivaToolStripMenuItem.CheckOnClick = True
        Me.PasivaToolStripMenuItem.Name = "PasivaToolStripMenuItem"
        Me.PasivaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PasivaToolStripMenuItem.Text = "Pasiva"
        '
        'ÉroticaToolStripMenuItem
        '
        Me.ÉroticaToolStripMenuItem.CheckOnClick = True
        Me.ÉroticaToolStripMenuItem.Name = "ÉroticaToolStripMenuItem"
        Me.ÉroticaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ÉroticaToolStripMenuItem.Text = "érotica"
        '
        'SensualToolStripMenuItem
        '
        Me.SensualToolStripMenuItem.CheckOnClick = True
        Me.SensualToolStripMenuItem.Name = "SensualToolStripMenuItem"
        Me.SensualToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SensualToolStripMenuItem.Text = "Sensual"
        '
        'ExigenteToolStripMenuItem
        '
        Me.ExigenteToolStripMenuItem.CheckOnClick = True
        Me.ExigenteToolStripMenuItem.Name = "ExigenteToolStripMenuItem"
        Me.ExigenteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExigenteToolStripMenuItem.Text = "Exigente"
        '
        'AgresivaToolStripMenuItem
        '
        Me.AgresivaToolStripMenuItem.CheckOnClick = True
        Me.AgresivaToolStripMenuItem.Name = "AgresivaToolStripMenuItem"
        Me.AgresivaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AgresivaToolStripMenuItem.Text = "Agresiva"
        '
        'NulaToolStripMenuItem
        '
        Me.NulaToolStripMenuItem.CheckOnClick = True
        Me.NulaToolStripMenuItem.Name = "NulaToolStripMenuItem"
        Me.NulaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.NulaToolStripMenuItem.Text = "Nula"
        '
        'CariñosaToolStripMenuItem
        '
        Me.CariñosaToolStripMenuItem.CheckOnClick = True
        Me.CariñosaToolStripMenuItem.Name = "CariñosaToolStripMenuItem"
        Me.CariñosaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CariñosaToolStripMenuItem.Text = "Cariñosa"
        '
        'ProtectoraToolStripMenuItem
        '
        Me.ProtectoraToolStripMenuItem.CheckOnClick = True
        Me.ProtectoraToolStripMenuItem.Name = "ProtectoraToolStripMenuItem"
        Me.ProtectoraToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ProtectoraToolStripMenuItem.Text = "Protectora"
        '
        'LujuriosaToolStripMenuItem
        '
        Me.LujuriosaToolStripMenuItem.CheckOnClick = True
        Me.LujuriosaToolStripMenuItem.Name = "LujuriosaToolStripMenuItem"
        Me.LujuriosaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LujuriosaToolStripMenuItem.Text = "Lujuriosa"
        '
        'DiarioDeSueñosToolStripMenuItem
        '
        Me.DiarioDeSueñosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RelacionesSexualesToolStripMenuItem, Me.InteraccionConHombreMujeresToolStripMenuItem, Me.ColoresiNtensosToolStripMenuItem, Me.AnimalesDeIndoleMágicoToolStripMenuItem, Me.PofeicosOPsiquicosToolStripMenuItem, Me.RecurrentesToolStripMenuItem, Me.MiedosToolStripMenuItem, Me.ConFamiliaresToolStripMenuItem})
        Me.DiarioDeSueñosToolStripMenuItem.Name = "DiarioDeSueñosToolStripMenuItem"
        Me.DiarioDeSueñosToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DiarioDeSueñosToolStripMenuItem.Text = "Diario de Sueños"
        '
        'RelacionesSexualesToolStripMenuItem
        '
        Me.RelacionesSexualesToolStripMenuItem.CheckOnClick = True
        Me.RelacionesSexualesToolStripMenuItem.Name = "RelacionesSexualesToolStripMenuItem"
        Me.RelacionesSexualesToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.RelacionesSexualesToolStripMenuItem.Text = "Relaciones Sexuales"
        '
        'InteraccionConHombreMujeresToolStripMenuItem
        '
        Me.InteraccionConHombreMujeresToolStripMenuItem.CheckOnClick = True
        Me.InteraccionConHombreMujeresToolStripMenuItem.Name = "InteraccionConHombreMujeresToolStripMenuItem"
        Me.InteraccionConHombreMujeresToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.InteraccionConHombreMujeresToolStripMenuItem.Text = "Interaccion con hombre mujeres"
        '
        'ColoresiNtensosToolStripMenuItem
        '
        Me.ColoresiNtensosToolStripMenuItem.CheckOnClick = True
        Me.ColoresiNtensosToolStripMenuItem.Name = "ColoresiNtensosToolStripMenuItem"
        Me.ColoresiNtensosToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ColoresiNtensosToolStripMenuItem.Text = "Coloresi ntensos"
        '
        'AnimalesDeIndoleMágicoToolStripMenuItem
        '
        Me.AnimalesDeIndoleMágicoToolStripMenuItem.CheckOnClick = True
        Me.AnimalesDeIndoleMágicoToolStripMenuItem.Name = "AnimalesDeIndoleMágicoToolStripMenuItem"
        Me.AnimalesDeIndoleMágicoToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.AnimalesDeIndoleMágicoToolStripMenuItem.Text = "Animales de indole mágico"
        '
        'PofeicosOPsiquicosToolStripMenuItem
        '
        Me.PofeicosOPsiquicosToolStripMenuItem.CheckOnClick = True
        Me.PofeicosOPsiquicosToolStripMenuItem.Name = "PofeicosOPsiquicosToolStripMenuItem"
        Me.PofeicosOPsiquicosToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.PofeicosOPsiquicosToolStripMenuItem.Text = "Pofeicos oPsiquicos"
        '
        'RecurrentesToolStripMenuItem
        '
        Me.RecurrentesToolStripMenuItem.CheckOnClick = True
        Me.RecurrentesToolStripMenuItem.Name = "RecurrentesToolStripMenuItem"
        Me.RecurrentesToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.RecurrentesToolStripMenuItem.Text = "Recurrentes"
        '
        'MiedosToolStripMenuItem
        '
        Me.MiedosToolStripMenuItem.CheckOnClick = True
        Me.MiedosToolStripMenuItem.Name = "MiedosToolStripMenuItem"
        Me.MiedosToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.MiedosToolStripMenuItem.Text = "Miedos"
        '
        'ConFamiliaresToolStripMenuItem
        '
        Me.ConFamiliaresToolStripMenuItem.CheckOnClick = True
        Me.ConFamiliaresToolStripMenuItem.Name = "ConFamiliaresToolStripMenuItem"
        Me.ConFamiliaresToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.ConFamiliaresToolStripMenuItem.Text = "Con familiares"
        '
        'ManifestacionesExternasToolStripMenuItem
        '
        Me.ManifestacionesExternasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreatividadToolStripMenuItem, Me.ActividadesDeportivasToolStripMenuItem, Me.ConfianzaToolStripMenuItem, Me.CapacidadOrganizativaToolStripMenuItem, Me.ConcentraciónToolStripMenuItem, Me.FacultadParaAfrontarSituacionesToolStripMenuItem, Me.FormasDeVestirToolStripMenuItem})
        Me.ManifestacionesExternasToolStripMenuItem.Name = "ManifestacionesExternasToolStripMenuItem"
        Me.ManifestacionesExternasToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ManifestacionesExternasToolStripMenuItem.Text = "manifestaciones Externas"
        '
        'CreatividadToolStripMenuItem
        '
        Me.CreatividadToolStripMenuItem.CheckOnClick = True
        Me.CreatividadToolStripMenuItem.Name = "CreatividadToolStripMenuItem"
        Me.CreatividadToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CreatividadToolStripMenuItem.Text = "Creatividad"
        '
        'ActividadesDeportivasToolStripMenuItem
        '
        Me.ActividadesDeportivasToolStripMenuItem.CheckOnClick = True
        Me.ActividadesDeportivasToolStripMenuItem.Name = "ActividadesDeportivasToolStripMenuItem"
        Me.ActividadesDeportivasToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ActividadesDeportivasToolStripMenuItem.Text = "actividades deportivas"
        '
        'ConfianzaToolStripMenuItem
        '
        Me.ConfianzaToolStripMenuItem.CheckOnClick = True
        Me.ConfianzaToolStripMenuItem.Name = "ConfianzaToolStripMenuItem"
        Me.ConfianzaToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ConfianzaToolStripMenuItem.Text = "Confianza"
        '
        'CapacidadOrganizativaToolStripMenuItem
        '
        Me.CapacidadOrganizativaToolStripMenuItem.CheckOnClick = True
        Me.CapacidadOrganizativaToolStripMenuItem.Name = "CapacidadOrganizativaToolStripMenuItem"
        Me.CapacidadOrganizativaToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.CapacidadOrganizativaToolStripMenuItem.Text = "Capacidad Organizativa"
        '
        'ConcentraciónToolStripMenuItem
        '
        Me.ConcentraciónToolStripMenuItem.CheckOnClick = True
        Me.ConcentraciónToolStripMenuItem.Name = "ConcentraciónToolStripMenuItem"
        Me.ConcentraciónToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.ConcentraciónToolStripMenuItem.Text = "Concentración"
        '
        'FacultadParaAfrontarSituacionesToolStripMenuItem
        '
        Me.FacultadParaAfrontarSituacionesToolStripMenuItem.CheckOnClick = True
        Me.FacultadParaAfrontarSituacionesToolStripMenuItem.Name = "FacultadParaAfrontarSituacionesToolStripMenuItem"
        Me.FacultadParaAfrontarSituacionesToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FacultadParaAfrontarSituacionesToolStripMenuItem.Text = "Facultad para afrontar situaciones"
        '
        'FormasDeVestirToolStripMenuItem
        '
        Me.FormasDeVestirToolStripMenuItem.CheckOnClick = True
        Me.FormasDeVestirToolStripMenuItem.Name = "FormasDeVestirToolStripMenuItem"
        Me.FormasDeVestirToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.FormasDeVestirToolStripMenuItem.Text = "Formas de Vestir"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 60)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Anotá tu Ciclo Menstrual     y tu estado de ánimo en 'Como estas ?'"
        '
        'PictureBox1
        '
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 310)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 63
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label2.Location = New System.Drawing.Point(8, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 21)
        Me.Label2.TabIndex = 64
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(7, 308)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 44)
        Me.PictureBox3.TabIndex = 74
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 362)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 19)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Label6"
        Me.Label6.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(71, 381)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(45, 20)
        Me.TextBox3.TabIndex = 71
        Me.TextBox3.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label5.Location = New System.Drawing.Point(8, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 16)
        Me.Label5.TabIndex = 70
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(42, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Location = New System.Drawing.Point(8, 82)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(171, 19)
        Me.Label3.TabIndex = 68
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label7.Location = New System.Drawing.Point(8, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(168, 17)
        Me.Label7.TabIndex = 67
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7.Visible = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label8.Location = New System.Drawing.Point(8, 123)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 19)
        Me.Label8.TabIndex = 66
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(70, 381)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(46, 20)
        Me.TextBox2.TabIndex = 76
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(71, 381)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox1.TabIndex = 75
        Me.TextBox1.Visible = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label9.Location = New System.Drawing.Point(8, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 18)
        Me.Label9.TabIndex = 77
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label9.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Enabled = False
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(160, 335)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 78
        Me.PictureBox5.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(19, 126)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(121, 20)
        Me.TextBox4.TabIndex = 79
        Me.TextBox4.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(21, 173)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(119, 20)
        Me.TextBox6.TabIndex = 81
        Me.TextBox6.Visible = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button1.Location = New System.Drawing.Point(52, 339)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 31)
        Me.Button1.TabIndex = 82
        Me.Button1.Text = "Contraseña"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(19, 173)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(130, 20)
        Me.TextBox7.TabIndex = 83
        Me.TextBox7.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 400
        '
        'Timer2
        '
        Me.Timer2.Interval = 4000
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label10.Location = New System.Drawing.Point(8, 199)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 17)
        Me.Label10.TabIndex = 85
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Perpetua", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label11.Location = New System.Drawing.Point(8, 222)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 20)
        Me.Label11.TabIndex = 86
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.Visible = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthCalendar1.ForeColor = System.Drawing.Color.Black
        Me.MonthCalendar1.Location = New System.Drawing.Point(12, 80)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 95
        Me.MonthCalendar1.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Perpetua", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 39)
        Me.Label12.TabIndex = 96
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(55, 294)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 19)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Limpiá los datos"
        Me.Label13.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(1, 382)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 19)
        Me.Label15.TabIndex = 99
        Me.Label15.Text = "Cambiá Contraseña"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(16, 114)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 19)
        Me.Label16.TabIndex = 101
        Me.Label16.Visible = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 4000
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Location = New System.Drawing.Point(16, 27)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(178, 264)
        Me.TextBox8.TabIndex = 102
        Me.TextBox8.Visible = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(183, 335)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 103
        Me.PictureBox4.TabStop = False
        '
        'MonthCalendar3
        '
        Me.MonthCalendar3.BackColor = System.Drawing.Color.NavajoWhite
        Me.MonthCalendar3.ForeColor = System.Drawing.Color.Black
        Me.MonthCalendar3.Location = New System.Drawing.Point(7, 84)
        Me.MonthCalendar3.Name = "MonthCalendar3"
        Me.MonthCalendar3.TabIndex = 104
        Me.MonthCalendar3.TitleBackColor = System.Drawing.Color.Gray
        Me.MonthCalendar3.TitleForeColor = System.Drawing.Color.Black
        Me.MonthCalendar3.TrailingForeColor = System.Drawing.SystemColors.ControlDark
        Me.MonthCalendar3.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 249)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 19)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Label14"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 106
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 107
        Me.PictureBox7.TabStop = False
        Me.PictureBox7.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 108
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 109
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'MonthCalendar4
        '
        Me.MonthCalendar4.Location = New System.Drawing.Point(11, 85)
        Me.MonthCalendar4.Name = "MonthCalendar4"
        Me.MonthCalendar4.TabIndex = 111
        Me.MonthCalendar4.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(63, 328)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(28, 27)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 112
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(93, 319)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(28, 37)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 113
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 116
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 117
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 118
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 119
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 120
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 121
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 122
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 123
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 124
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 125
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 126
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 127
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 128
        Me.PictureBox24.TabStop = False
        Me.PictureBox24.Visible = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 129
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 130
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Visible = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox27.TabIndex = 131
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox28.TabIndex = 132
        Me.PictureBox28.TabStop = False
        Me.PictureBox28.Visible = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 133
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Visible = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 134
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Visible = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 135
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 136
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 137
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 138
        Me.PictureBox34.TabStop = False
        Me.PictureBox34.Visible = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 139
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Visible = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(28, 119)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(142, 117)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 140
        Me.PictureBox36.TabStop = False
        Me.PictureBox36.Visible = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(203, 229)
        Me.Label20.TabIndex = 142
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label21.Location = New System.Drawing.Point(141, 257)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 42)
        Me.Label21.TabIndex = 143
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Visible = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(5, 26)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(193, 263)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 144
        Me.PictureBox37.TabStop = False
        Me.PictureBox37.Visible = False
        '
        'Label22
        '
        Me.Label22.Image = CType(resources.GetObject("Label22.Image"), System.Drawing.Image)
        Me.Label22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Location = New System.Drawing.Point(25, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(133, 33)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = "Agenda Personas"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label22.Visible = False
        '
        'form5
        '
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(206, 420)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox32)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.MonthCalendar6)
        Me.Controls.Add(Me.MonthCalendar5)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.MonthCalendar4)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.MonthCalendar3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.MonthCalendar2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "form5"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
