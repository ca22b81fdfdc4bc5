Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.groupSlova = New System.Windows.Forms.GroupBox
        Me.btnLaznjak = New System.Windows.Forms.Button
        Me.kocka16 = New System.Windows.Forms.Button
        Me.kocka15 = New System.Windows.Forms.Button
        Me.kocka14 = New System.Windows.Forms.Button
        Me.kocka13 = New System.Windows.Forms.Button
        Me.kocka12 = New System.Windows.Forms.Button
        Me.kocka11 = New System.Windows.Forms.Button
        Me.kocka10 = New System.Windows.Forms.Button
        Me.kocka9 = New System.Windows.Forms.Button
        Me.kocka8 = New System.Windows.Forms.Button
        Me.kocka7 = New System.Windows.Forms.Button
        Me.kocka6 = New System.Windows.Forms.Button
        Me.kocka5 = New System.Windows.Forms.Button
        Me.kocka4 = New System.Windows.Forms.Button
        Me.kocka3 = New System.Windows.Forms.Button
        Me.kocka2 = New System.Windows.Forms.Button
        Me.kocka1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnNagradna = New System.Windows.Forms.Button
        Me.btnEnlistigu = New System.Windows.Forms.Button
        Me.lblVorto = New System.Windows.Forms.Label
        Me.btnFor = New System.Windows.Forms.Button
        Me.lblKoliko = New System.Windows.Forms.Label
        Me.btnEk = New System.Windows.Forms.Button
        Me.btnRezignu = New System.Windows.Forms.Button
        Me.btnAutoro = New System.Windows.Forms.Button
        Me.btnKraj = New System.Windows.Forms.Button
        Me.btnHelpo = New System.Windows.Forms.Button
        Me.viewBig = New System.Windows.Forms.ListView
        Me.pnlRegula = New System.Windows.Forms.Panel
        Me.btnValidNE = New System.Windows.Forms.Button
        Me.btnValidOK = New System.Windows.Forms.Button
        Me.lblIsValid = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pboxZam = New System.Windows.Forms.PictureBox
        Me.btnOpcije = New System.Windows.Forms.Button
        Me.pnlOpcije = New System.Windows.Forms.Panel
        Me.chkObrub = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.btnOpcijeOriginal = New System.Windows.Forms.Button
        Me.btnOpcijeZadnje = New System.Windows.Forms.Button
        Me.txtMinimumo = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkValid = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.chkKlik = New System.Windows.Forms.CheckBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.chkNagradnaMelodija = New System.Windows.Forms.CheckBox
        Me.btnBojaFalsa = New System.Windows.Forms.Button
        Me.btnBojaKompleta = New System.Windows.Forms.Button
        Me.cmbMidi = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnOpcijeSnimi = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnBojaPro = New System.Windows.Forms.Button
        Me.BtnBojaKvadrata = New System.Windows.Forms.Button
        Me.btnBojaDugmica = New System.Windows.Forms.Button
        Me.btnOpcijeKraj = New System.Windows.Forms.Button
        Me.btnBojaTeksta = New System.Windows.Forms.Button
        Me.btnBojaPodloge = New System.Windows.Forms.Button
        Me.btnTrenutni = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblHint2 = New System.Windows.Forms.Label
        Me.btnEtaHelpo = New System.Windows.Forms.Button
        Me.viewPomocni = New System.Windows.Forms.ListView
        Me.lblNagrada = New System.Windows.Forms.Label
        Me.btnKreni = New System.Windows.Forms.Button
        Me.pnlUvod = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlRegula2 = New System.Windows.Forms.Panel
        Me.btnValidNe2 = New System.Windows.Forms.Button
        Me.btnValidOK2 = New System.Windows.Forms.Button
        Me.lblIsValid2 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.groupSlova.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlRegula.SuspendLayout()
        CType(Me.pboxZam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOpcije.SuspendLayout()
        Me.pnlUvod.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRegula2.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupSlova
        '
        Me.groupSlova.Controls.Add(Me.btnLaznjak)
        Me.groupSlova.Controls.Add(Me.kocka16)
        Me.groupSlova.Controls.Add(Me.kocka15)
        Me.groupSlova.Controls.Add(Me.kocka14)
        Me.groupSlova.Controls.Add(Me.kocka13)
        Me.groupSlova.Controls.Add(Me.kocka12)
        Me.groupSlova.Controls.Add(Me.kocka11)
        Me.groupSlova.Controls.Add(Me.kocka10)
        Me.groupSlova.Controls.Add(Me.kocka9)
        Me.groupSlova.Controls.Add(Me.kocka8)
        Me.groupSlova.Controls.Add(Me.kocka7)
        Me.groupSlova.Controls.Add(Me.kocka6)
        Me.groupSlova.Controls.Add(Me.kocka5)
        Me.groupSlova.Controls.Add(Me.kocka4)
        Me.groupSlova.Controls.Add(Me.kocka3)
        Me.groupSlova.Controls.Add(Me.kocka2)
        Me.groupSlova.Controls.Add(Me.kocka1)
        Me.groupSlova.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.groupSlova.Location = New System.Drawing.Point(5, 12)
        Me.groupSlova.Name = "groupSlova"
        Me.groupSlova.Size = New System.Drawing.Size(198, 197)
        Me.groupSlova.TabIndex = 1
        Me.groupSlova.TabStop = False
        Me.groupSlova.Text = "Slova"
        '
        'btnLaznjak
        '
        Me.btnLaznjak.BackColor = System.Drawing.SystemColors.Control
        Me.btnLaznjak.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnLaznjak.ForeColor = System.Drawing.SystemColors.Control
        Me.btnLaznjak.Location = New System.Drawing.Point(48, 12)
        Me.btnLaznjak.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLaznjak.MaximumSize = New System.Drawing.Size(1, 1)
        Me.btnLaznjak.Name = "btnLaznjak"
        Me.btnLaznjak.Size = New System.Drawing.Size(1, 1)
        Me.btnLaznjak.TabIndex = 1
        Me.btnLaznjak.UseVisualStyleBackColor = False
        '
        'kocka16
        '
        Me.kocka16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka16.Location = New System.Drawing.Point(144, 146)
        Me.kocka16.Name = "kocka16"
        Me.kocka16.Size = New System.Drawing.Size(40, 40)
        Me.kocka16.TabIndex = 15
        '
        'kocka15
        '
        Me.kocka15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka15.Location = New System.Drawing.Point(101, 146)
        Me.kocka15.Name = "kocka15"
        Me.kocka15.Size = New System.Drawing.Size(40, 40)
        Me.kocka15.TabIndex = 14
        '
        'kocka14
        '
        Me.kocka14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka14.Location = New System.Drawing.Point(59, 146)
        Me.kocka14.Name = "kocka14"
        Me.kocka14.Size = New System.Drawing.Size(40, 40)
        Me.kocka14.TabIndex = 13
        '
        'kocka13
        '
        Me.kocka13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka13.Location = New System.Drawing.Point(17, 146)
        Me.kocka13.Name = "kocka13"
        Me.kocka13.Size = New System.Drawing.Size(40, 40)
        Me.kocka13.TabIndex = 12
        '
        'kocka12
        '
        Me.kocka12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka12.Location = New System.Drawing.Point(144, 104)
        Me.kocka12.Name = "kocka12"
        Me.kocka12.Size = New System.Drawing.Size(40, 40)
        Me.kocka12.TabIndex = 11
        '
        'kocka11
        '
        Me.kocka11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka11.Location = New System.Drawing.Point(101, 104)
        Me.kocka11.Name = "kocka11"
        Me.kocka11.Size = New System.Drawing.Size(40, 40)
        Me.kocka11.TabIndex = 10
        '
        'kocka10
        '
        Me.kocka10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka10.Location = New System.Drawing.Point(59, 104)
        Me.kocka10.Name = "kocka10"
        Me.kocka10.Size = New System.Drawing.Size(40, 40)
        Me.kocka10.TabIndex = 9
        '
        'kocka9
        '
        Me.kocka9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka9.Location = New System.Drawing.Point(17, 104)
        Me.kocka9.Name = "kocka9"
        Me.kocka9.Size = New System.Drawing.Size(40, 40)
        Me.kocka9.TabIndex = 8
        '
        'kocka8
        '
        Me.kocka8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka8.Location = New System.Drawing.Point(144, 62)
        Me.kocka8.Name = "kocka8"
        Me.kocka8.Size = New System.Drawing.Size(40, 40)
        Me.kocka8.TabIndex = 7
        '
        'kocka7
        '
        Me.kocka7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka7.Location = New System.Drawing.Point(101, 62)
        Me.kocka7.Name = "kocka7"
        Me.kocka7.Size = New System.Drawing.Size(40, 40)
        Me.kocka7.TabIndex = 6
        '
        'kocka6
        '
        Me.kocka6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka6.Location = New System.Drawing.Point(59, 62)
        Me.kocka6.Name = "kocka6"
        Me.kocka6.Size = New System.Drawing.Size(40, 40)
        Me.kocka6.TabIndex = 5
        '
        'kocka5
        '
        Me.kocka5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka5.Location = New System.Drawing.Point(17, 62)
        Me.kocka5.Name = "kocka5"
        Me.kocka5.Size = New System.Drawing.Size(40, 40)
        Me.kocka5.TabIndex = 4
        '
        'kocka4
        '
        Me.kocka4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka4.Location = New System.Drawing.Point(144, 19)
        Me.kocka4.Name = "kocka4"
        Me.kocka4.Size = New System.Drawing.Size(40, 40)
        Me.kocka4.TabIndex = 3
        '
        'kocka3
        '
        Me.kocka3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka3.Location = New System.Drawing.Point(101, 19)
        Me.kocka3.Name = "kocka3"
        Me.kocka3.Size = New System.Drawing.Size(40, 40)
        Me.kocka3.TabIndex = 2
        '
        'kocka2
        '
        Me.kocka2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka2.Location = New System.Drawing.Point(59, 19)
        Me.kocka2.Name = "kocka2"
        Me.kocka2.Size = New System.Drawing.Size(40, 40)
        Me.kocka2.TabIndex = 1
        '
        'kocka1
        '
        Me.kocka1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.kocka1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kocka1.Location = New System.Drawing.Point(17, 19)
        Me.kocka1.Name = "kocka1"
        Me.kocka1.Size = New System.Drawing.Size(40, 40)
        Me.kocka1.TabIndex = 0
        Me.kocka1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnNagradna)
        Me.GroupBox2.Controls.Add(Me.btnEnlistigu)
        Me.GroupBox2.Controls.Add(Me.lblVorto)
        Me.GroupBox2.Controls.Add(Me.btnFor)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 208)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 82)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Riječ"
        '
        'btnNagradna
        '
        Me.btnNagradna.BackColor = System.Drawing.Color.Yellow
        Me.btnNagradna.Location = New System.Drawing.Point(53, -1)
        Me.btnNagradna.Name = "btnNagradna"
        Me.btnNagradna.Size = New System.Drawing.Size(112, 20)
        Me.btnNagradna.TabIndex = 45
        Me.btnNagradna.Text = "TEST slika!"
        Me.btnNagradna.UseVisualStyleBackColor = False
        Me.btnNagradna.Visible = False
        '
        'btnEnlistigu
        '
        Me.btnEnlistigu.Enabled = False
        Me.btnEnlistigu.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnEnlistigu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnlistigu.Location = New System.Drawing.Point(8, 50)
        Me.btnEnlistigu.Name = "btnEnlistigu"
        Me.btnEnlistigu.Size = New System.Drawing.Size(111, 25)
        Me.btnEnlistigu.TabIndex = 4
        Me.btnEnlistigu.TabStop = False
        Me.btnEnlistigu.Text = "Riječ gotova"
        '
        'lblVorto
        '
        Me.lblVorto.BackColor = System.Drawing.Color.White
        Me.lblVorto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVorto.Location = New System.Drawing.Point(8, 22)
        Me.lblVorto.Name = "lblVorto"
        Me.lblVorto.Size = New System.Drawing.Size(184, 24)
        Me.lblVorto.TabIndex = 3
        '
        'btnFor
        '
        Me.btnFor.Enabled = False
        Me.btnFor.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnFor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFor.Location = New System.Drawing.Point(122, 50)
        Me.btnFor.Name = "btnFor"
        Me.btnFor.Size = New System.Drawing.Size(70, 25)
        Me.btnFor.TabIndex = 2
        Me.btnFor.TabStop = False
        Me.btnFor.Text = "Kriva"
        '
        'lblKoliko
        '
        Me.lblKoliko.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKoliko.Location = New System.Drawing.Point(206, 8)
        Me.lblKoliko.Name = "lblKoliko"
        Me.lblKoliko.Size = New System.Drawing.Size(196, 20)
        Me.lblKoliko.TabIndex = 3
        Me.lblKoliko.Text = "Nađeno riječi:"
        '
        'btnEk
        '
        Me.btnEk.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnEk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnEk.Location = New System.Drawing.Point(5, 296)
        Me.btnEk.Name = "btnEk"
        Me.btnEk.Size = New System.Drawing.Size(88, 40)
        Me.btnEk.TabIndex = 1
        Me.btnEk.Text = "NOVA IGRA"
        '
        'btnRezignu
        '
        Me.btnRezignu.Enabled = False
        Me.btnRezignu.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnRezignu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRezignu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnRezignu.Location = New System.Drawing.Point(112, 296)
        Me.btnRezignu.Name = "btnRezignu"
        Me.btnRezignu.Size = New System.Drawing.Size(88, 40)
        Me.btnRezignu.TabIndex = 5
        Me.btnRezignu.Text = "Predajem se!"
        '
        'btnAutoro
        '
        Me.btnAutoro.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnAutoro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAutoro.Location = New System.Drawing.Point(295, 296)
        Me.btnAutoro.Name = "btnAutoro"
        Me.btnAutoro.Size = New System.Drawing.Size(79, 40)
        Me.btnAutoro.TabIndex = 7
        Me.btnAutoro.Text = "Autor"
        '
        'btnKraj
        '
        Me.btnKraj.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnKraj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKraj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKraj.Location = New System.Drawing.Point(464, 296)
        Me.btnKraj.Name = "btnKraj"
        Me.btnKraj.Size = New System.Drawing.Size(79, 40)
        Me.btnKraj.TabIndex = 8
        Me.btnKraj.Text = "K R A J"
        '
        'btnHelpo
        '
        Me.btnHelpo.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnHelpo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnHelpo.Location = New System.Drawing.Point(210, 296)
        Me.btnHelpo.Name = "btnHelpo"
        Me.btnHelpo.Size = New System.Drawing.Size(79, 40)
        Me.btnHelpo.TabIndex = 9
        Me.btnHelpo.Text = "Upute"
        '
        'viewBig
        '
        Me.viewBig.BackColor = System.Drawing.Color.White
        Me.viewBig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.viewBig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.viewBig.Location = New System.Drawing.Point(210, 29)
        Me.viewBig.Name = "viewBig"
        Me.viewBig.Size = New System.Drawing.Size(334, 262)
        Me.viewBig.TabIndex = 10
        Me.viewBig.UseCompatibleStateImageBehavior = False
        Me.viewBig.View = System.Windows.Forms.View.List
        '
        'pnlRegula
        '
        Me.pnlRegula.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRegula.Controls.Add(Me.btnValidNE)
        Me.pnlRegula.Controls.Add(Me.btnValidOK)
        Me.pnlRegula.Controls.Add(Me.lblIsValid)
        Me.pnlRegula.Controls.Add(Me.Label1)
        Me.pnlRegula.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pnlRegula.Location = New System.Drawing.Point(256, 136)
        Me.pnlRegula.Name = "pnlRegula"
        Me.pnlRegula.Size = New System.Drawing.Size(275, 128)
        Me.pnlRegula.TabIndex = 11
        Me.pnlRegula.Visible = False
        '
        'btnValidNE
        '
        Me.btnValidNE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnValidNE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnValidNE.Location = New System.Drawing.Point(7, 88)
        Me.btnValidNE.Name = "btnValidNE"
        Me.btnValidNE.Size = New System.Drawing.Size(203, 32)
        Me.btnValidNE.TabIndex = 3
        Me.btnValidNE.Text = "N E"
        Me.btnValidNE.UseVisualStyleBackColor = False
        '
        'btnValidOK
        '
        Me.btnValidOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnValidOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnValidOK.Location = New System.Drawing.Point(235, 88)
        Me.btnValidOK.Name = "btnValidOK"
        Me.btnValidOK.Size = New System.Drawing.Size(34, 32)
        Me.btnValidOK.TabIndex = 2
        Me.btnValidOK.Text = "da"
        Me.btnValidOK.UseVisualStyleBackColor = False
        '
        'lblIsValid
        '
        Me.lblIsValid.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIsValid.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblIsValid.Location = New System.Drawing.Point(51, 35)
        Me.lblIsValid.Name = "lblIsValid"
        Me.lblIsValid.Size = New System.Drawing.Size(177, 47)
        Me.lblIsValid.TabIndex = 1
        Me.lblIsValid.Text = "Želite li riječ  *****   proglasiti ispravnom?"
        Me.lblIsValid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nema te riječi u bazi..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pboxZam
        '
        Me.pboxZam.BackColor = System.Drawing.SystemColors.Control
        Me.pboxZam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pboxZam.Location = New System.Drawing.Point(210, 29)
        Me.pboxZam.Name = "pboxZam"
        Me.pboxZam.Size = New System.Drawing.Size(334, 262)
        Me.pboxZam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pboxZam.TabIndex = 13
        Me.pboxZam.TabStop = False
        Me.pboxZam.Visible = False
        '
        'btnOpcije
        '
        Me.btnOpcije.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnOpcije.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpcije.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpcije.Location = New System.Drawing.Point(380, 296)
        Me.btnOpcije.Name = "btnOpcije"
        Me.btnOpcije.Size = New System.Drawing.Size(79, 40)
        Me.btnOpcije.TabIndex = 14
        Me.btnOpcije.Text = "Opcije"
        '
        'pnlOpcije
        '
        Me.pnlOpcije.BackColor = System.Drawing.SystemColors.Control
        Me.pnlOpcije.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlOpcije.Controls.Add(Me.chkObrub)
        Me.pnlOpcije.Controls.Add(Me.Label17)
        Me.pnlOpcije.Controls.Add(Me.Button29)
        Me.pnlOpcije.Controls.Add(Me.Button30)
        Me.pnlOpcije.Controls.Add(Me.Button31)
        Me.pnlOpcije.Controls.Add(Me.Button32)
        Me.pnlOpcije.Controls.Add(Me.Button33)
        Me.pnlOpcije.Controls.Add(Me.Button34)
        Me.pnlOpcije.Controls.Add(Me.Button35)
        Me.pnlOpcije.Controls.Add(Me.Button36)
        Me.pnlOpcije.Controls.Add(Me.Button37)
        Me.pnlOpcije.Controls.Add(Me.Button38)
        Me.pnlOpcije.Controls.Add(Me.Button39)
        Me.pnlOpcije.Controls.Add(Me.Button40)
        Me.pnlOpcije.Controls.Add(Me.Button41)
        Me.pnlOpcije.Controls.Add(Me.Button42)
        Me.pnlOpcije.Controls.Add(Me.Button28)
        Me.pnlOpcije.Controls.Add(Me.Button27)
        Me.pnlOpcije.Controls.Add(Me.Button26)
        Me.pnlOpcije.Controls.Add(Me.Button25)
        Me.pnlOpcije.Controls.Add(Me.btnOpcijeOriginal)
        Me.pnlOpcije.Controls.Add(Me.btnOpcijeZadnje)
        Me.pnlOpcije.Controls.Add(Me.txtMinimumo)
        Me.pnlOpcije.Controls.Add(Me.Label7)
        Me.pnlOpcije.Controls.Add(Me.chkValid)
        Me.pnlOpcije.Controls.Add(Me.Label16)
        Me.pnlOpcije.Controls.Add(Me.chkKlik)
        Me.pnlOpcije.Controls.Add(Me.Label15)
        Me.pnlOpcije.Controls.Add(Me.chkNagradnaMelodija)
        Me.pnlOpcije.Controls.Add(Me.btnBojaFalsa)
        Me.pnlOpcije.Controls.Add(Me.btnBojaKompleta)
        Me.pnlOpcije.Controls.Add(Me.cmbMidi)
        Me.pnlOpcije.Controls.Add(Me.Label6)
        Me.pnlOpcije.Controls.Add(Me.Button24)
        Me.pnlOpcije.Controls.Add(Me.Button23)
        Me.pnlOpcije.Controls.Add(Me.Button22)
        Me.pnlOpcije.Controls.Add(Me.Button21)
        Me.pnlOpcije.Controls.Add(Me.Button20)
        Me.pnlOpcije.Controls.Add(Me.Button19)
        Me.pnlOpcije.Controls.Add(Me.Button18)
        Me.pnlOpcije.Controls.Add(Me.Button17)
        Me.pnlOpcije.Controls.Add(Me.Button16)
        Me.pnlOpcije.Controls.Add(Me.Button15)
        Me.pnlOpcije.Controls.Add(Me.Button14)
        Me.pnlOpcije.Controls.Add(Me.Button1)
        Me.pnlOpcije.Controls.Add(Me.btnOpcijeSnimi)
        Me.pnlOpcije.Controls.Add(Me.Label5)
        Me.pnlOpcije.Controls.Add(Me.btnBojaPro)
        Me.pnlOpcije.Controls.Add(Me.BtnBojaKvadrata)
        Me.pnlOpcije.Controls.Add(Me.btnBojaDugmica)
        Me.pnlOpcije.Controls.Add(Me.btnOpcijeKraj)
        Me.pnlOpcije.Controls.Add(Me.btnBojaTeksta)
        Me.pnlOpcije.Controls.Add(Me.btnBojaPodloge)
        Me.pnlOpcije.Controls.Add(Me.btnTrenutni)
        Me.pnlOpcije.Controls.Add(Me.Label4)
        Me.pnlOpcije.Controls.Add(Me.Button13)
        Me.pnlOpcije.Controls.Add(Me.Button12)
        Me.pnlOpcije.Controls.Add(Me.Button11)
        Me.pnlOpcije.Controls.Add(Me.Button10)
        Me.pnlOpcije.Controls.Add(Me.Button9)
        Me.pnlOpcije.Controls.Add(Me.Button8)
        Me.pnlOpcije.Controls.Add(Me.Button7)
        Me.pnlOpcije.Controls.Add(Me.Button6)
        Me.pnlOpcije.Controls.Add(Me.Button5)
        Me.pnlOpcije.Controls.Add(Me.Button4)
        Me.pnlOpcije.Controls.Add(Me.Button3)
        Me.pnlOpcije.Controls.Add(Me.Button2)
        Me.pnlOpcije.Controls.Add(Me.Label3)
        Me.pnlOpcije.Controls.Add(Me.Label2)
        Me.pnlOpcije.Location = New System.Drawing.Point(4, 8)
        Me.pnlOpcije.Name = "pnlOpcije"
        Me.pnlOpcije.Size = New System.Drawing.Size(544, 328)
        Me.pnlOpcije.TabIndex = 15
        Me.pnlOpcije.Visible = False
        '
        'chkObrub
        '
        Me.chkObrub.AutoSize = True
        Me.chkObrub.Checked = True
        Me.chkObrub.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkObrub.Location = New System.Drawing.Point(485, 78)
        Me.chkObrub.Name = "chkObrub"
        Me.chkObrub.Size = New System.Drawing.Size(15, 14)
        Me.chkObrub.TabIndex = 71
        Me.chkObrub.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(349, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(151, 23)
        Me.Label17.TabIndex = 70
        Me.Label17.Text = "Obrub oko dugmića?"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Location = New System.Drawing.Point(443, 180)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(24, 24)
        Me.Button29.TabIndex = 69
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Location = New System.Drawing.Point(413, 180)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(24, 24)
        Me.Button30.TabIndex = 68
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Silver
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Location = New System.Drawing.Point(383, 180)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(24, 24)
        Me.Button31.TabIndex = 67
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Gray
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Location = New System.Drawing.Point(353, 180)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(24, 24)
        Me.Button32.TabIndex = 66
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Location = New System.Drawing.Point(323, 180)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(24, 24)
        Me.Button33.TabIndex = 65
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.Location = New System.Drawing.Point(293, 180)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(24, 24)
        Me.Button34.TabIndex = 64
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Location = New System.Drawing.Point(263, 180)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(24, 24)
        Me.Button35.TabIndex = 63
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.Location = New System.Drawing.Point(233, 180)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(24, 24)
        Me.Button36.TabIndex = 62
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.Location = New System.Drawing.Point(203, 180)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(24, 24)
        Me.Button37.TabIndex = 61
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.Location = New System.Drawing.Point(173, 180)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(24, 24)
        Me.Button38.TabIndex = 60
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(38, Byte), Integer))
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.Location = New System.Drawing.Point(143, 180)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(24, 24)
        Me.Button39.TabIndex = 59
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Location = New System.Drawing.Point(113, 180)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(24, 24)
        Me.Button40.TabIndex = 58
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(52, Byte), Integer))
        Me.Button41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button41.Location = New System.Drawing.Point(83, 180)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(24, 24)
        Me.Button41.TabIndex = 57
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(61, Byte), Integer))
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button42.Location = New System.Drawing.Point(53, 180)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(24, 24)
        Me.Button42.TabIndex = 56
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Location = New System.Drawing.Point(443, 153)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(24, 24)
        Me.Button28.TabIndex = 55
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Location = New System.Drawing.Point(413, 153)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(24, 24)
        Me.Button27.TabIndex = 54
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Lime
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Location = New System.Drawing.Point(383, 153)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(24, 24)
        Me.Button26.TabIndex = 53
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(79, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Location = New System.Drawing.Point(353, 153)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(24, 24)
        Me.Button25.TabIndex = 52
        Me.Button25.UseVisualStyleBackColor = False
        '
        'btnOpcijeOriginal
        '
        Me.btnOpcijeOriginal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpcijeOriginal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpcijeOriginal.Location = New System.Drawing.Point(17, 291)
        Me.btnOpcijeOriginal.Name = "btnOpcijeOriginal"
        Me.btnOpcijeOriginal.Size = New System.Drawing.Size(120, 32)
        Me.btnOpcijeOriginal.TabIndex = 51
        Me.btnOpcijeOriginal.Text = "Vrati original"
        '
        'btnOpcijeZadnje
        '
        Me.btnOpcijeZadnje.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpcijeZadnje.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpcijeZadnje.Location = New System.Drawing.Point(139, 291)
        Me.btnOpcijeZadnje.Name = "btnOpcijeZadnje"
        Me.btnOpcijeZadnje.Size = New System.Drawing.Size(108, 32)
        Me.btnOpcijeZadnje.TabIndex = 50
        Me.btnOpcijeZadnje.Text = "Vrati zadnje"
        '
        'txtMinimumo
        '
        Me.txtMinimumo.Enabled = False
        Me.txtMinimumo.Location = New System.Drawing.Point(255, 29)
        Me.txtMinimumo.Name = "txtMinimumo"
        Me.txtMinimumo.Size = New System.Drawing.Size(24, 20)
        Me.txtMinimumo.TabIndex = 39
        Me.txtMinimumo.Text = "4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(278, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 18)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "slova."
        '
        'chkValid
        '
        Me.chkValid.AutoSize = True
        Me.chkValid.Checked = True
        Me.chkValid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkValid.Location = New System.Drawing.Point(317, 78)
        Me.chkValid.Name = "chkValid"
        Me.chkValid.Size = New System.Drawing.Size(15, 14)
        Me.chkValid.TabIndex = 48
        Me.chkValid.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(194, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 25)
        Me.Label16.TabIndex = 47
        Me.Label16.Text = "Čuje se validacija?"
        '
        'chkKlik
        '
        Me.chkKlik.AutoSize = True
        Me.chkKlik.Checked = True
        Me.chkKlik.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKlik.Location = New System.Drawing.Point(161, 78)
        Me.chkKlik.Name = "chkKlik"
        Me.chkKlik.Size = New System.Drawing.Size(15, 14)
        Me.chkKlik.TabIndex = 46
        Me.chkKlik.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(79, 77)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(93, 25)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Čuje se klik?"
        '
        'chkNagradnaMelodija
        '
        Me.chkNagradnaMelodija.AutoSize = True
        Me.chkNagradnaMelodija.Checked = True
        Me.chkNagradnaMelodija.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNagradnaMelodija.Location = New System.Drawing.Point(203, 55)
        Me.chkNagradnaMelodija.Name = "chkNagradnaMelodija"
        Me.chkNagradnaMelodija.Size = New System.Drawing.Size(15, 14)
        Me.chkNagradnaMelodija.TabIndex = 44
        Me.chkNagradnaMelodija.UseVisualStyleBackColor = True
        '
        'btnBojaFalsa
        '
        Me.btnBojaFalsa.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBojaFalsa.Location = New System.Drawing.Point(449, 243)
        Me.btnBojaFalsa.Name = "btnBojaFalsa"
        Me.btnBojaFalsa.Size = New System.Drawing.Size(72, 40)
        Me.btnBojaFalsa.TabIndex = 43
        Me.btnBojaFalsa.Text = "Oboji 'Riječ kriva'"
        '
        'btnBojaKompleta
        '
        Me.btnBojaKompleta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBojaKompleta.Location = New System.Drawing.Point(374, 243)
        Me.btnBojaKompleta.Name = "btnBojaKompleta"
        Me.btnBojaKompleta.Size = New System.Drawing.Size(72, 40)
        Me.btnBojaKompleta.TabIndex = 42
        Me.btnBojaKompleta.Text = "Oboji 'Riječ gotova'"
        '
        'cmbMidi
        '
        Me.cmbMidi.Location = New System.Drawing.Point(225, 52)
        Me.cmbMidi.Name = "cmbMidi"
        Me.cmbMidi.Size = New System.Drawing.Size(275, 21)
        Me.cmbMidi.TabIndex = 41
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(79, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(224, 28)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Riječi trebaju imati barem"
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Yellow
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Location = New System.Drawing.Point(323, 153)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(24, 24)
        Me.Button24.TabIndex = 37
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.Location = New System.Drawing.Point(293, 153)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(24, 24)
        Me.Button23.TabIndex = 36
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.Location = New System.Drawing.Point(263, 153)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(24, 24)
        Me.Button22.TabIndex = 35
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Gold
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.Location = New System.Drawing.Point(233, 153)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(24, 24)
        Me.Button21.TabIndex = 34
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Silver
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Location = New System.Drawing.Point(203, 153)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(24, 24)
        Me.Button20.TabIndex = 33
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Location = New System.Drawing.Point(173, 153)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(24, 24)
        Me.Button19.TabIndex = 32
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.Location = New System.Drawing.Point(143, 153)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(24, 24)
        Me.Button18.TabIndex = 31
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Location = New System.Drawing.Point(113, 153)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(24, 24)
        Me.Button17.TabIndex = 30
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Blue
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.Location = New System.Drawing.Point(83, 153)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(24, 24)
        Me.Button16.TabIndex = 29
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(53, 153)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(24, 24)
        Me.Button15.TabIndex = 28
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Olive
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Location = New System.Drawing.Point(443, 126)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(24, 24)
        Me.Button14.TabIndex = 27
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(53, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(24, 24)
        Me.Button1.TabIndex = 26
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnOpcijeSnimi
        '
        Me.btnOpcijeSnimi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpcijeSnimi.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpcijeSnimi.Location = New System.Drawing.Point(279, 291)
        Me.btnOpcijeSnimi.Name = "btnOpcijeSnimi"
        Me.btnOpcijeSnimi.Size = New System.Drawing.Size(90, 32)
        Me.btnOpcijeSnimi.TabIndex = 25
        Me.btnOpcijeSnimi.Text = "SNIMI"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(79, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 32)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Nagradna melodija:"
        '
        'btnBojaPro
        '
        Me.btnBojaPro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBojaPro.Location = New System.Drawing.Point(300, 243)
        Me.btnBojaPro.Name = "btnBojaPro"
        Me.btnBojaPro.Size = New System.Drawing.Size(72, 40)
        Me.btnBojaPro.TabIndex = 21
        Me.btnBojaPro.Text = "Oboji prozore"
        '
        'BtnBojaKvadrata
        '
        Me.BtnBojaKvadrata.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBojaKvadrata.Location = New System.Drawing.Point(225, 243)
        Me.BtnBojaKvadrata.Name = "BtnBojaKvadrata"
        Me.BtnBojaKvadrata.Size = New System.Drawing.Size(72, 40)
        Me.BtnBojaKvadrata.TabIndex = 20
        Me.BtnBojaKvadrata.Text = "Oboji kvadate"
        '
        'btnBojaDugmica
        '
        Me.btnBojaDugmica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBojaDugmica.Location = New System.Drawing.Point(150, 243)
        Me.btnBojaDugmica.Name = "btnBojaDugmica"
        Me.btnBojaDugmica.Size = New System.Drawing.Size(72, 40)
        Me.btnBojaDugmica.TabIndex = 19
        Me.btnBojaDugmica.Text = "Oboji dugmiće"
        '
        'btnOpcijeKraj
        '
        Me.btnOpcijeKraj.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpcijeKraj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnOpcijeKraj.Location = New System.Drawing.Point(374, 291)
        Me.btnOpcijeKraj.Name = "btnOpcijeKraj"
        Me.btnOpcijeKraj.Size = New System.Drawing.Size(146, 32)
        Me.btnOpcijeKraj.TabIndex = 18
        Me.btnOpcijeKraj.Text = "PRIMIJENI / IZAĐI"
        '
        'btnBojaTeksta
        '
        Me.btnBojaTeksta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBojaTeksta.Location = New System.Drawing.Point(83, 243)
        Me.btnBojaTeksta.Name = "btnBojaTeksta"
        Me.btnBojaTeksta.Size = New System.Drawing.Size(64, 40)
        Me.btnBojaTeksta.TabIndex = 17
        Me.btnBojaTeksta.Text = "Oboji tekst"
        '
        'btnBojaPodloge
        '
        Me.btnBojaPodloge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBojaPodloge.Location = New System.Drawing.Point(16, 243)
        Me.btnBojaPodloge.Name = "btnBojaPodloge"
        Me.btnBojaPodloge.Size = New System.Drawing.Size(64, 40)
        Me.btnBojaPodloge.TabIndex = 16
        Me.btnBojaPodloge.Text = "Oboji pozadinu"
        '
        'btnTrenutni
        '
        Me.btnTrenutni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTrenutni.Location = New System.Drawing.Point(264, 211)
        Me.btnTrenutni.Name = "btnTrenutni"
        Me.btnTrenutni.Size = New System.Drawing.Size(96, 26)
        Me.btnTrenutni.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(159, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Izabrana boja:"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Black
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(413, 126)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(24, 24)
        Me.Button13.TabIndex = 13
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(383, 126)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(24, 24)
        Me.Button12.TabIndex = 12
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(353, 126)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(24, 24)
        Me.Button11.TabIndex = 11
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Magenta
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(323, 126)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(24, 24)
        Me.Button10.TabIndex = 10
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Location = New System.Drawing.Point(293, 126)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(24, 24)
        Me.Button9.TabIndex = 9
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Green
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(263, 126)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(24, 24)
        Me.Button8.TabIndex = 8
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(233, 126)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(24, 24)
        Me.Button7.TabIndex = 7
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(203, 126)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(24, 24)
        Me.Button6.TabIndex = 6
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(173, 126)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(24, 24)
        Me.Button5.TabIndex = 5
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Aqua
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(143, 126)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 24)
        Me.Button4.TabIndex = 4
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(113, 126)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 24)
        Me.Button3.TabIndex = 3
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(83, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(24, 24)
        Me.Button2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(186, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Izaberi jednu od ovih boja:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(199, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 26)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Podesi igru "
        '
        'lblHint2
        '
        Me.lblHint2.AutoSize = True
        Me.lblHint2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHint2.Location = New System.Drawing.Point(511, 8)
        Me.lblHint2.Name = "lblHint2"
        Me.lblHint2.Size = New System.Drawing.Size(0, 16)
        Me.lblHint2.TabIndex = 19
        Me.lblHint2.Visible = False
        '
        'btnEtaHelpo
        '
        Me.btnEtaHelpo.BackColor = System.Drawing.Color.Gold
        Me.btnEtaHelpo.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnEtaHelpo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEtaHelpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnEtaHelpo.Location = New System.Drawing.Point(405, 5)
        Me.btnEtaHelpo.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.btnEtaHelpo.Name = "btnEtaHelpo"
        Me.btnEtaHelpo.Size = New System.Drawing.Size(104, 22)
        Me.btnEtaHelpo.TabIndex = 18
        Me.btnEtaHelpo.Text = "Mala POMOĆ"
        Me.btnEtaHelpo.UseVisualStyleBackColor = False
        Me.btnEtaHelpo.Visible = False
        '
        'viewPomocni
        '
        Me.viewPomocni.BackColor = System.Drawing.Color.White
        Me.viewPomocni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.viewPomocni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.viewPomocni.Location = New System.Drawing.Point(509, 325)
        Me.viewPomocni.Name = "viewPomocni"
        Me.viewPomocni.Size = New System.Drawing.Size(15, 11)
        Me.viewPomocni.TabIndex = 20
        Me.viewPomocni.UseCompatibleStateImageBehavior = False
        Me.viewPomocni.View = System.Windows.Forms.View.List
        Me.viewPomocni.Visible = False
        '
        'lblNagrada
        '
        Me.lblNagrada.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNagrada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNagrada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNagrada.Location = New System.Drawing.Point(207, 9)
        Me.lblNagrada.Name = "lblNagrada"
        Me.lblNagrada.Size = New System.Drawing.Size(340, 22)
        Me.lblNagrada.TabIndex = 22
        Me.lblNagrada.Text = "  BRAVO, MAJSTORE!!!   SVE STE POGODILI SAMI!"
        Me.lblNagrada.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNagrada.Visible = False
        '
        'btnKreni
        '
        Me.btnKreni.BackColor = System.Drawing.Color.Gold
        Me.btnKreni.FlatAppearance.BorderColor = System.Drawing.Color.Yellow
        Me.btnKreni.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnKreni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnKreni.Location = New System.Drawing.Point(249, 235)
        Me.btnKreni.Name = "btnKreni"
        Me.btnKreni.Size = New System.Drawing.Size(247, 34)
        Me.btnKreni.TabIndex = 8
        Me.btnKreni.Text = "Želim igrati i razvijati svoje vijuge!"
        Me.btnKreni.UseVisualStyleBackColor = False
        '
        'pnlUvod
        '
        Me.pnlUvod.BackColor = System.Drawing.Color.Transparent
        Me.pnlUvod.BackgroundImage = CType(resources.GetObject("pnlUvod.BackgroundImage"), System.Drawing.Image)
        Me.pnlUvod.Controls.Add(Me.Label8)
        Me.pnlUvod.Controls.Add(Me.Label14)
        Me.pnlUvod.Controls.Add(Me.Label13)
        Me.pnlUvod.Controls.Add(Me.Label12)
        Me.pnlUvod.Controls.Add(Me.Label11)
        Me.pnlUvod.Controls.Add(Me.Label10)
        Me.pnlUvod.Controls.Add(Me.Label9)
        Me.pnlUvod.Controls.Add(Me.PictureBox1)
        Me.pnlUvod.Controls.Add(Me.btnKreni)
        Me.pnlUvod.Location = New System.Drawing.Point(-8, 5)
        Me.pnlUvod.Name = "pnlUvod"
        Me.pnlUvod.Size = New System.Drawing.Size(563, 345)
        Me.pnlUvod.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(243, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(265, 38)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Dobrodošli  u  igricu"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Monotype Corsiva", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(454, 117)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 57)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "A"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Monotype Corsiva", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(408, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 57)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "G"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Monotype Corsiva", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(358, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 57)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "U"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Monotype Corsiva", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(334, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 57)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "J"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Monotype Corsiva", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(291, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 57)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "I"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Monotype Corsiva", 36.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(235, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 57)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "W"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(35, 48)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(178, 222)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'pnlRegula2
        '
        Me.pnlRegula2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRegula2.Controls.Add(Me.btnValidNe2)
        Me.pnlRegula2.Controls.Add(Me.btnValidOK2)
        Me.pnlRegula2.Controls.Add(Me.lblIsValid2)
        Me.pnlRegula2.Controls.Add(Me.Label18)
        Me.pnlRegula2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pnlRegula2.Location = New System.Drawing.Point(256, 136)
        Me.pnlRegula2.Name = "pnlRegula2"
        Me.pnlRegula2.Size = New System.Drawing.Size(275, 128)
        Me.pnlRegula2.TabIndex = 23
        Me.pnlRegula2.Visible = False
        '
        'btnValidNe2
        '
        Me.btnValidNe2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnValidNe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnValidNe2.Location = New System.Drawing.Point(65, 88)
        Me.btnValidNe2.Name = "btnValidNe2"
        Me.btnValidNe2.Size = New System.Drawing.Size(181, 32)
        Me.btnValidNe2.TabIndex = 3
        Me.btnValidNe2.Text = "N E"
        Me.btnValidNe2.UseVisualStyleBackColor = False
        '
        'btnValidOK2
        '
        Me.btnValidOK2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnValidOK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnValidOK2.Location = New System.Drawing.Point(28, 88)
        Me.btnValidOK2.Name = "btnValidOK2"
        Me.btnValidOK2.Size = New System.Drawing.Size(34, 32)
        Me.btnValidOK2.TabIndex = 2
        Me.btnValidOK2.Text = "da"
        Me.btnValidOK2.UseVisualStyleBackColor = False
        '
        'lblIsValid2
        '
        Me.lblIsValid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIsValid2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblIsValid2.Location = New System.Drawing.Point(45, 35)
        Me.lblIsValid2.Name = "lblIsValid2"
        Me.lblIsValid2.Size = New System.Drawing.Size(194, 47)
        Me.lblIsValid2.TabIndex = 1
        Me.lblIsValid2.Text = "JESTE LI SIGURNI ?"
        Me.lblIsValid2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(274, 28)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "OPREZ !!! "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(556, 342)
        Me.Controls.Add(Me.lblNagrada)
        Me.Controls.Add(Me.lblHint2)
        Me.Controls.Add(Me.btnEtaHelpo)
        Me.Controls.Add(Me.btnOpcije)
        Me.Controls.Add(Me.btnHelpo)
        Me.Controls.Add(Me.btnKraj)
        Me.Controls.Add(Me.btnAutoro)
        Me.Controls.Add(Me.btnRezignu)
        Me.Controls.Add(Me.btnEk)
        Me.Controls.Add(Me.lblKoliko)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.groupSlova)
        Me.Controls.Add(Me.viewPomocni)
        Me.Controls.Add(Me.pnlRegula2)
        Me.Controls.Add(Me.pnlRegula)
        Me.Controls.Add(Me.pboxZam)
        Me.Controls.Add(Me.viewBig)
        Me.Controls.Add(Me.pnlUvod)
        Me.Controls.Add(Me.pnlOpcije)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(572, 380)
        Me.MinimumSize = New System.Drawing.Size(572, 380)
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " RENTEVIO 3.5  -  Logička igra riječima - besplatna i svima na veselje"
        Me.groupSlova.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlRegula.ResumeLayout(False)
        CType(Me.pboxZam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOpcije.ResumeLayout(False)
        Me.pnlOpcije.PerformLayout()
        Me.pnlUvod.ResumeLayout(False)
        Me.pnlUvod.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRegula2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
