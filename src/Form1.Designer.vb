Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BtnShell As System.Windows.Forms.Button
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Servidores = New System.Windows.Forms.Label()
        Me.Impressoras = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.networktool = New System.Windows.Forms.Label()
        Me.Sytalio = New System.Windows.Forms.Label()
        Me.Bridetix = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Ping_File_Share_Cloud = New System.Windows.Forms.Button()
        Me.Ping_File_Share_Terra = New System.Windows.Forms.Button()
        Me.Ping_Active_Directory_04 = New System.Windows.Forms.Button()
        Me.Ping_AD_Cloud = New System.Windows.Forms.Button()
        Me.Ping_Terminal_Server_02 = New System.Windows.Forms.Button()
        Me.Ping_Renova = New System.Windows.Forms.Button()
        Me.Ping_Printserver = New System.Windows.Forms.Button()
        Me.Ping_Captemp = New System.Windows.Forms.Button()
        Me.Ping_Careltemp = New System.Windows.Forms.Button()
        Me.Ping_Oldterra = New System.Windows.Forms.Button()
        Me.Ping_EDI = New System.Windows.Forms.Button()
        Me.Ping_Empgest = New System.Windows.Forms.Button()
        Me.Ping_Idonic = New System.Windows.Forms.Button()
        Me.Ping_Kaspersky = New System.Windows.Forms.Button()
        Me.Ping_SQL_Primavera = New System.Windows.Forms.Button()
        Me.Ping_Primavera_Webcentral = New System.Windows.Forms.Button()
        Me.Ping_GestaoEnergia = New System.Windows.Forms.Button()
        Me.Ping_SpiceWorks = New System.Windows.Forms.Button()
        Me.Ping_Watchguard = New System.Windows.Forms.Button()
        Me.Ping_Internet = New System.Windows.Forms.Button()
        Me.Ping_Isretail = New System.Windows.Forms.Button()
        Me.TMS_Consola_Admin = New System.Windows.Forms.LinkLabel()
        Me.Email_Sytalio_WEB = New System.Windows.Forms.LinkLabel()
        Me.Asana = New System.Windows.Forms.LinkLabel()
        Me.Blog_Sytalio = New System.Windows.Forms.LinkLabel()
        Me.Resolve_Spiceworks = New System.Windows.Forms.LinkLabel()
        Me.Papercut = New System.Windows.Forms.LinkLabel()
        Me.Nagios = New System.Windows.Forms.LinkLabel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Ping_Printer_Sytalio_ESC = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.botao_consulta_pedidos_tms = New System.Windows.Forms.Button()
        Me.Listbox_pedidos_tms = New System.Windows.Forms.ListBox()
        Me.Botão_consulta_clear = New System.Windows.Forms.Button()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.Botao_consulta_isretail_tms = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ListBox_Isretail_tms = New System.Windows.Forms.ListBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Botao_consulta_XML_Netxserver = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ListBox_XML_to_NetlXserver = New System.Windows.Forms.ListBox()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Botao_consulta_Sigted = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListBox_exportação_sigted = New System.Windows.Forms.ListBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Ping_Printer_Fact_FTF_Sytalio = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ping_Printer_Crtl_Trafeg_Sytalio = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ping_Printer_Ctrl_Factu_Sytalio = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Ping_Printer_Sonae = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Ping_printer_DAF_Sytalio = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ping_Printer_STI_Sytalio = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ping_Printer_APAC_Sytalio = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ping_Printer_ESC_Bridetix = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ping_Printer_Facturação_Bridetix = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Ping_Printer_Log_Bridetix = New System.Windows.Forms.Button()
        Me.ping_Printer_FTF_Bridetix = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Ping_Printer_Aguda = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Ping_Ip_Publico = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ping_Printer_manutenção = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Ping_TMS = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.MeuIP = New System.Windows.Forms.Label()
        Me.Open_Txt_Files = New System.Windows.Forms.Button()
        Me.ListBox_importados_primavera = New System.Windows.Forms.ListBox()
        Me.consulta_import_primavera = New System.Windows.Forms.Button()
        Me.clear_prim_impo = New System.Windows.Forms.Button()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.ListBox_entradas_Primavera = New System.Windows.Forms.ListBox()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.AP2fef = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label_Email_Kerio = New System.Windows.Forms.Label()
        Me.LinkLabelSAPIGLO = New System.Windows.Forms.LinkLabel()
        Me.Label_Portal_Sytalio = New System.Windows.Forms.Label()
        Me.LabelXeroxAPACFrigo = New System.Windows.Forms.Label()
        Me.ButtonPingXeroxAPACFri = New System.Windows.Forms.Button()
        Me.datahora = New System.Windows.Forms.Label()
        Me.Labelempgest = New System.Windows.Forms.Label()
        Me.Labelempest = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Aguda_Rico_Reserva = New System.Windows.Forms.Label()
        Me.Button_Pinga_Richo_Aguda = New System.Windows.Forms.Button()
        Me.York_Maquina_virtual = New System.Windows.Forms.Label()
        Me.York_Conversor = New System.Windows.Forms.Label()
        Me.ListBox_erros_Primavera = New System.Windows.Forms.ListBox()
        Me.LinkLabel_erros_Primavera_Sytalio = New System.Windows.Forms.LinkLabel()
        Me.Button_erros_primavera_sytalio = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        BtnShell = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtnShell
        '
        BtnShell.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BtnShell.Location = New System.Drawing.Point(1741, 1091)
        BtnShell.Name = "BtnShell"
        BtnShell.Size = New System.Drawing.Size(75, 23)
        BtnShell.TabIndex = 206
        BtnShell.Text = "SHELL"
        BtnShell.UseVisualStyleBackColor = True
        AddHandler BtnShell.Click, AddressOf Me.BtnShell_Click
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MintCream
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(39, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File Share (Terra)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MintCream
        Me.Label2.Location = New System.Drawing.Point(36, 157)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Active Directory"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MintCream
        Me.Label3.Location = New System.Drawing.Point(36, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Active Directory Cloud"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MintCream
        Me.Label4.Location = New System.Drawing.Point(36, 203)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Terminal Server 02"
        '
        'Servidores
        '
        Me.Servidores.AutoSize = True
        Me.Servidores.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Servidores.ForeColor = System.Drawing.Color.Lime
        Me.Servidores.Location = New System.Drawing.Point(32, 41)
        Me.Servidores.Name = "Servidores"
        Me.Servidores.Size = New System.Drawing.Size(110, 24)
        Me.Servidores.TabIndex = 4
        Me.Servidores.Text = "Servidores"
        '
        'Impressoras
        '
        Me.Impressoras.AutoSize = True
        Me.Impressoras.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Impressoras.ForeColor = System.Drawing.Color.Yellow
        Me.Impressoras.Location = New System.Drawing.Point(403, 41)
        Me.Impressoras.Name = "Impressoras"
        Me.Impressoras.Size = New System.Drawing.Size(123, 24)
        Me.Impressoras.TabIndex = 5
        Me.Impressoras.Text = "Impressoras"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MintCream
        Me.Label5.Location = New System.Drawing.Point(37, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Renova"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MintCream
        Me.Label6.Location = New System.Drawing.Point(36, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "PrintServer"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MintCream
        Me.Label7.Location = New System.Drawing.Point(36, 271)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 18)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "CapTemp"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.MonthCalendar1.ForeColor = System.Drawing.Color.Lime
        Me.MonthCalendar1.Location = New System.Drawing.Point(553, 249)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 9
        Me.MonthCalendar1.TitleForeColor = System.Drawing.Color.Black
        Me.MonthCalendar1.TrailingForeColor = System.Drawing.Color.GreenYellow
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel1.Location = New System.Drawing.Point(778, 83)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(134, 15)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Spiceworks Dashboard"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel2.Location = New System.Drawing.Point(778, 112)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(105, 15)
        Me.LinkLabel2.TabIndex = 11
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Spiceworks Portal"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MintCream
        Me.Label8.Location = New System.Drawing.Point(36, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 18)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Carel-Temperatura"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MintCream
        Me.Label9.Location = New System.Drawing.Point(36, 318)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 18)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Central Telefonica-Sytalio"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MintCream
        Me.Label10.Location = New System.Drawing.Point(39, 341)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 18)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "EDI"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MintCream
        Me.Label11.Location = New System.Drawing.Point(39, 364)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 18)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "EmpGest"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MintCream
        Me.Label12.Location = New System.Drawing.Point(36, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 18)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "File Share (Cloud)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.MintCream
        Me.Label13.Location = New System.Drawing.Point(37, 387)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 18)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Idonic"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MintCream
        Me.Label14.Location = New System.Drawing.Point(38, 410)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 18)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Kaspersky"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.MintCream
        Me.Label15.Location = New System.Drawing.Point(36, 433)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 18)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Primavera V8 + SQL"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MintCream
        Me.Label16.Location = New System.Drawing.Point(36, 456)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(163, 18)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = "Primavera V8 Webcentral"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MintCream
        Me.Label17.Location = New System.Drawing.Point(37, 479)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 18)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Gestão Energia"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.MintCream
        Me.Label18.Location = New System.Drawing.Point(36, 502)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 18)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Spiceworks"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MintCream
        Me.Label19.Location = New System.Drawing.Point(38, 525)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 18)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Watchguard"
        '
        'networktool
        '
        Me.networktool.AutoSize = True
        Me.networktool.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.networktool.ForeColor = System.Drawing.Color.Lime
        Me.networktool.Location = New System.Drawing.Point(32, 9)
        Me.networktool.Name = "networktool"
        Me.networktool.Size = New System.Drawing.Size(226, 24)
        Me.networktool.TabIndex = 25
        Me.networktool.Text = "NETWORK TOOL 2016"
        '
        'Sytalio
        '
        Me.Sytalio.AutoSize = True
        Me.Sytalio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sytalio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sytalio.Location = New System.Drawing.Point(318, 77)
        Me.Sytalio.Name = "Sytalio"
        Me.Sytalio.Size = New System.Drawing.Size(54, 16)
        Me.Sytalio.TabIndex = 26
        Me.Sytalio.Text = "Sytalio"
        '
        'Bridetix
        '
        Me.Bridetix.AutoSize = True
        Me.Bridetix.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bridetix.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Bridetix.Location = New System.Drawing.Point(564, 77)
        Me.Bridetix.Name = "Bridetix"
        Me.Bridetix.Size = New System.Drawing.Size(78, 16)
        Me.Bridetix.TabIndex = 27
        Me.Bridetix.Text = "Bridetix"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel3.Location = New System.Drawing.Point(778, 139)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(141, 15)
        Me.LinkLabel3.TabIndex = 29
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Contadores Impressoras"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(777, 41)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 24)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Links"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.MintCream
        Me.Label22.Location = New System.Drawing.Point(39, 608)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 18)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "Internet"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.MintCream
        Me.Label23.Location = New System.Drawing.Point(39, 548)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 18)
        Me.Label23.TabIndex = 34
        Me.Label23.Text = "I.S.Retail"
        '
        'Ping_File_Share_Cloud
        '
        Me.Ping_File_Share_Cloud.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_File_Share_Cloud.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_File_Share_Cloud.Location = New System.Drawing.Point(242, 111)
        Me.Ping_File_Share_Cloud.Name = "Ping_File_Share_Cloud"
        Me.Ping_File_Share_Cloud.Size = New System.Drawing.Size(42, 18)
        Me.Ping_File_Share_Cloud.TabIndex = 35
        Me.Ping_File_Share_Cloud.Text = "PING"
        Me.Ping_File_Share_Cloud.UseVisualStyleBackColor = False
        '
        'Ping_File_Share_Terra
        '
        Me.Ping_File_Share_Terra.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_File_Share_Terra.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_File_Share_Terra.Location = New System.Drawing.Point(242, 134)
        Me.Ping_File_Share_Terra.Name = "Ping_File_Share_Terra"
        Me.Ping_File_Share_Terra.Size = New System.Drawing.Size(42, 18)
        Me.Ping_File_Share_Terra.TabIndex = 36
        Me.Ping_File_Share_Terra.Text = "PING"
        Me.Ping_File_Share_Terra.UseVisualStyleBackColor = False
        '
        'Ping_Active_Directory_04
        '
        Me.Ping_Active_Directory_04.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Active_Directory_04.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Active_Directory_04.Location = New System.Drawing.Point(242, 157)
        Me.Ping_Active_Directory_04.Name = "Ping_Active_Directory_04"
        Me.Ping_Active_Directory_04.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Active_Directory_04.TabIndex = 37
        Me.Ping_Active_Directory_04.Text = "PING"
        Me.Ping_Active_Directory_04.UseVisualStyleBackColor = False
        '
        'Ping_AD_Cloud
        '
        Me.Ping_AD_Cloud.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_AD_Cloud.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_AD_Cloud.Location = New System.Drawing.Point(242, 180)
        Me.Ping_AD_Cloud.Name = "Ping_AD_Cloud"
        Me.Ping_AD_Cloud.Size = New System.Drawing.Size(42, 18)
        Me.Ping_AD_Cloud.TabIndex = 38
        Me.Ping_AD_Cloud.Text = "PING"
        Me.Ping_AD_Cloud.UseVisualStyleBackColor = False
        '
        'Ping_Terminal_Server_02
        '
        Me.Ping_Terminal_Server_02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Terminal_Server_02.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Terminal_Server_02.Location = New System.Drawing.Point(242, 203)
        Me.Ping_Terminal_Server_02.Name = "Ping_Terminal_Server_02"
        Me.Ping_Terminal_Server_02.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Terminal_Server_02.TabIndex = 39
        Me.Ping_Terminal_Server_02.Text = "PING"
        Me.Ping_Terminal_Server_02.UseVisualStyleBackColor = False
        '
        'Ping_Renova
        '
        Me.Ping_Renova.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Renova.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Renova.Location = New System.Drawing.Point(242, 226)
        Me.Ping_Renova.Name = "Ping_Renova"
        Me.Ping_Renova.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Renova.TabIndex = 40
        Me.Ping_Renova.Text = "PING"
        Me.Ping_Renova.UseVisualStyleBackColor = False
        '
        'Ping_Printserver
        '
        Me.Ping_Printserver.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Printserver.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Printserver.Location = New System.Drawing.Point(242, 249)
        Me.Ping_Printserver.Name = "Ping_Printserver"
        Me.Ping_Printserver.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Printserver.TabIndex = 41
        Me.Ping_Printserver.Text = "PING"
        Me.Ping_Printserver.UseVisualStyleBackColor = False
        '
        'Ping_Captemp
        '
        Me.Ping_Captemp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Captemp.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Captemp.Location = New System.Drawing.Point(242, 272)
        Me.Ping_Captemp.Name = "Ping_Captemp"
        Me.Ping_Captemp.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Captemp.TabIndex = 45
        Me.Ping_Captemp.Text = "PING"
        Me.Ping_Captemp.UseVisualStyleBackColor = False
        '
        'Ping_Careltemp
        '
        Me.Ping_Careltemp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Careltemp.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Careltemp.Location = New System.Drawing.Point(242, 295)
        Me.Ping_Careltemp.Name = "Ping_Careltemp"
        Me.Ping_Careltemp.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Careltemp.TabIndex = 46
        Me.Ping_Careltemp.Text = "PING"
        Me.Ping_Careltemp.UseVisualStyleBackColor = False
        '
        'Ping_Oldterra
        '
        Me.Ping_Oldterra.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Oldterra.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Oldterra.Location = New System.Drawing.Point(242, 318)
        Me.Ping_Oldterra.Name = "Ping_Oldterra"
        Me.Ping_Oldterra.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Oldterra.TabIndex = 47
        Me.Ping_Oldterra.Text = "PING"
        Me.Ping_Oldterra.UseVisualStyleBackColor = False
        '
        'Ping_EDI
        '
        Me.Ping_EDI.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_EDI.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_EDI.Location = New System.Drawing.Point(242, 341)
        Me.Ping_EDI.Name = "Ping_EDI"
        Me.Ping_EDI.Size = New System.Drawing.Size(42, 18)
        Me.Ping_EDI.TabIndex = 48
        Me.Ping_EDI.Text = "PING"
        Me.Ping_EDI.UseVisualStyleBackColor = False
        '
        'Ping_Empgest
        '
        Me.Ping_Empgest.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Empgest.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Empgest.Location = New System.Drawing.Point(242, 364)
        Me.Ping_Empgest.Name = "Ping_Empgest"
        Me.Ping_Empgest.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Empgest.TabIndex = 49
        Me.Ping_Empgest.Text = "PING"
        Me.Ping_Empgest.UseVisualStyleBackColor = False
        '
        'Ping_Idonic
        '
        Me.Ping_Idonic.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Idonic.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Idonic.Location = New System.Drawing.Point(242, 387)
        Me.Ping_Idonic.Name = "Ping_Idonic"
        Me.Ping_Idonic.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Idonic.TabIndex = 50
        Me.Ping_Idonic.Text = "PING"
        Me.Ping_Idonic.UseVisualStyleBackColor = False
        '
        'Ping_Kaspersky
        '
        Me.Ping_Kaspersky.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Kaspersky.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Kaspersky.Location = New System.Drawing.Point(242, 410)
        Me.Ping_Kaspersky.Name = "Ping_Kaspersky"
        Me.Ping_Kaspersky.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Kaspersky.TabIndex = 51
        Me.Ping_Kaspersky.Text = "PING"
        Me.Ping_Kaspersky.UseVisualStyleBackColor = False
        '
        'Ping_SQL_Primavera
        '
        Me.Ping_SQL_Primavera.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_SQL_Primavera.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_SQL_Primavera.Location = New System.Drawing.Point(242, 433)
        Me.Ping_SQL_Primavera.Name = "Ping_SQL_Primavera"
        Me.Ping_SQL_Primavera.Size = New System.Drawing.Size(42, 18)
        Me.Ping_SQL_Primavera.TabIndex = 52
        Me.Ping_SQL_Primavera.Text = "PING"
        Me.Ping_SQL_Primavera.UseVisualStyleBackColor = False
        '
        'Ping_Primavera_Webcentral
        '
        Me.Ping_Primavera_Webcentral.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Primavera_Webcentral.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Primavera_Webcentral.Location = New System.Drawing.Point(242, 456)
        Me.Ping_Primavera_Webcentral.Name = "Ping_Primavera_Webcentral"
        Me.Ping_Primavera_Webcentral.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Primavera_Webcentral.TabIndex = 53
        Me.Ping_Primavera_Webcentral.Text = "PING"
        Me.Ping_Primavera_Webcentral.UseVisualStyleBackColor = False
        '
        'Ping_GestaoEnergia
        '
        Me.Ping_GestaoEnergia.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_GestaoEnergia.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_GestaoEnergia.Location = New System.Drawing.Point(242, 479)
        Me.Ping_GestaoEnergia.Name = "Ping_GestaoEnergia"
        Me.Ping_GestaoEnergia.Size = New System.Drawing.Size(42, 18)
        Me.Ping_GestaoEnergia.TabIndex = 54
        Me.Ping_GestaoEnergia.Text = "PING"
        Me.Ping_GestaoEnergia.UseVisualStyleBackColor = False
        '
        'Ping_SpiceWorks
        '
        Me.Ping_SpiceWorks.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_SpiceWorks.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_SpiceWorks.Location = New System.Drawing.Point(242, 502)
        Me.Ping_SpiceWorks.Name = "Ping_SpiceWorks"
        Me.Ping_SpiceWorks.Size = New System.Drawing.Size(42, 18)
        Me.Ping_SpiceWorks.TabIndex = 55
        Me.Ping_SpiceWorks.Text = "PING"
        Me.Ping_SpiceWorks.UseVisualStyleBackColor = False
        '
        'Ping_Watchguard
        '
        Me.Ping_Watchguard.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Watchguard.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Watchguard.Location = New System.Drawing.Point(242, 525)
        Me.Ping_Watchguard.Name = "Ping_Watchguard"
        Me.Ping_Watchguard.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Watchguard.TabIndex = 56
        Me.Ping_Watchguard.Text = "PING"
        Me.Ping_Watchguard.UseVisualStyleBackColor = False
        '
        'Ping_Internet
        '
        Me.Ping_Internet.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Internet.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Internet.Location = New System.Drawing.Point(242, 602)
        Me.Ping_Internet.Name = "Ping_Internet"
        Me.Ping_Internet.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Internet.TabIndex = 57
        Me.Ping_Internet.Text = "PING"
        Me.Ping_Internet.UseVisualStyleBackColor = False
        '
        'Ping_Isretail
        '
        Me.Ping_Isretail.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Isretail.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Isretail.Location = New System.Drawing.Point(242, 548)
        Me.Ping_Isretail.Name = "Ping_Isretail"
        Me.Ping_Isretail.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Isretail.TabIndex = 58
        Me.Ping_Isretail.Text = "PING"
        Me.Ping_Isretail.UseVisualStyleBackColor = False
        '
        'TMS_Consola_Admin
        '
        Me.TMS_Consola_Admin.AutoSize = True
        Me.TMS_Consola_Admin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TMS_Consola_Admin.LinkColor = System.Drawing.Color.Aqua
        Me.TMS_Consola_Admin.Location = New System.Drawing.Point(778, 165)
        Me.TMS_Consola_Admin.Name = "TMS_Consola_Admin"
        Me.TMS_Consola_Admin.Size = New System.Drawing.Size(166, 15)
        Me.TMS_Consola_Admin.TabIndex = 59
        Me.TMS_Consola_Admin.TabStop = True
        Me.TMS_Consola_Admin.Text = "TMS- Consola Administração"
        '
        'Email_Sytalio_WEB
        '
        Me.Email_Sytalio_WEB.AutoSize = True
        Me.Email_Sytalio_WEB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Email_Sytalio_WEB.LinkColor = System.Drawing.Color.Aqua
        Me.Email_Sytalio_WEB.Location = New System.Drawing.Point(778, 191)
        Me.Email_Sytalio_WEB.Name = "Email_Sytalio_WEB"
        Me.Email_Sytalio_WEB.Size = New System.Drawing.Size(106, 15)
        Me.Email_Sytalio_WEB.TabIndex = 60
        Me.Email_Sytalio_WEB.TabStop = True
        Me.Email_Sytalio_WEB.Text = "Email Sytalio Web"
        '
        'Asana
        '
        Me.Asana.AutoSize = True
        Me.Asana.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Asana.LinkColor = System.Drawing.Color.Aqua
        Me.Asana.Location = New System.Drawing.Point(778, 216)
        Me.Asana.Name = "Asana"
        Me.Asana.Size = New System.Drawing.Size(41, 15)
        Me.Asana.TabIndex = 61
        Me.Asana.TabStop = True
        Me.Asana.Text = "Asana"
        '
        'Blog_Sytalio
        '
        Me.Blog_Sytalio.AutoSize = True
        Me.Blog_Sytalio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Blog_Sytalio.LinkColor = System.Drawing.Color.Aqua
        Me.Blog_Sytalio.Location = New System.Drawing.Point(778, 242)
        Me.Blog_Sytalio.Name = "Blog_Sytalio"
        Me.Blog_Sytalio.Size = New System.Drawing.Size(74, 15)
        Me.Blog_Sytalio.TabIndex = 62
        Me.Blog_Sytalio.TabStop = True
        Me.Blog_Sytalio.Text = "Blog Sytalio "
        '
        'Resolve_Spiceworks
        '
        Me.Resolve_Spiceworks.AutoSize = True
        Me.Resolve_Spiceworks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resolve_Spiceworks.LinkColor = System.Drawing.Color.Aqua
        Me.Resolve_Spiceworks.Location = New System.Drawing.Point(778, 267)
        Me.Resolve_Spiceworks.Name = "Resolve_Spiceworks"
        Me.Resolve_Spiceworks.Size = New System.Drawing.Size(111, 15)
        Me.Resolve_Spiceworks.TabIndex = 63
        Me.Resolve_Spiceworks.TabStop = True
        Me.Resolve_Spiceworks.Text = "Resolve Spieworks"
        '
        'Papercut
        '
        Me.Papercut.AutoSize = True
        Me.Papercut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Papercut.LinkColor = System.Drawing.Color.Aqua
        Me.Papercut.Location = New System.Drawing.Point(778, 291)
        Me.Papercut.Name = "Papercut"
        Me.Papercut.Size = New System.Drawing.Size(56, 15)
        Me.Papercut.TabIndex = 64
        Me.Papercut.TabStop = True
        Me.Papercut.Text = "Papercut"
        '
        'Nagios
        '
        Me.Nagios.AutoSize = True
        Me.Nagios.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nagios.LinkColor = System.Drawing.Color.Aqua
        Me.Nagios.Location = New System.Drawing.Point(778, 317)
        Me.Nagios.Name = "Nagios"
        Me.Nagios.Size = New System.Drawing.Size(46, 15)
        Me.Nagios.TabIndex = 65
        Me.Nagios.TabStop = True
        Me.Nagios.Text = "Nagios"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.MintCream
        Me.Label24.Location = New System.Drawing.Point(321, 109)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(116, 18)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "PRN10- Escritorio"
        '
        'Ping_Printer_Sytalio_ESC
        '
        Me.Ping_Printer_Sytalio_ESC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Printer_Sytalio_ESC.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Printer_Sytalio_ESC.Location = New System.Drawing.Point(499, 109)
        Me.Ping_Printer_Sytalio_ESC.Name = "Ping_Printer_Sytalio_ESC"
        Me.Ping_Printer_Sytalio_ESC.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Printer_Sytalio_ESC.TabIndex = 67
        Me.Ping_Printer_Sytalio_ESC.Text = "PING"
        Me.Ping_Printer_Sytalio_ESC.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Lime
        Me.Label29.Location = New System.Drawing.Point(1619, 1052)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(343, 24)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "Pedidos TMS ==> NetlxServer 5Min"
        '
        'botao_consulta_pedidos_tms
        '
        Me.botao_consulta_pedidos_tms.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.botao_consulta_pedidos_tms.Location = New System.Drawing.Point(1653, 1091)
        Me.botao_consulta_pedidos_tms.Name = "botao_consulta_pedidos_tms"
        Me.botao_consulta_pedidos_tms.Size = New System.Drawing.Size(75, 23)
        Me.botao_consulta_pedidos_tms.TabIndex = 77
        Me.botao_consulta_pedidos_tms.Text = "Consulta"
        Me.botao_consulta_pedidos_tms.UseVisualStyleBackColor = True
        '
        'Listbox_pedidos_tms
        '
        Me.Listbox_pedidos_tms.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Listbox_pedidos_tms.ForeColor = System.Drawing.Color.Lime
        Me.Listbox_pedidos_tms.FormattingEnabled = True
        Me.Listbox_pedidos_tms.Location = New System.Drawing.Point(1653, 1160)
        Me.Listbox_pedidos_tms.Name = "Listbox_pedidos_tms"
        Me.Listbox_pedidos_tms.Size = New System.Drawing.Size(262, 225)
        Me.Listbox_pedidos_tms.TabIndex = 78
        '
        'Botão_consulta_clear
        '
        Me.Botão_consulta_clear.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Botão_consulta_clear.Location = New System.Drawing.Point(1840, 1091)
        Me.Botão_consulta_clear.Name = "Botão_consulta_clear"
        Me.Botão_consulta_clear.Size = New System.Drawing.Size(75, 23)
        Me.Botão_consulta_clear.TabIndex = 79
        Me.Botão_consulta_clear.Text = "Clear"
        Me.Botão_consulta_clear.UseVisualStyleBackColor = True
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel4.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel4.Location = New System.Drawing.Point(1650, 1118)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(299, 15)
        Me.LinkLabel4.TabIndex = 80
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "(6)-Ficheiros  manualmente em .CSV integração TMS"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel5.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel5.Location = New System.Drawing.Point(1643, 767)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(239, 15)
        Me.LinkLabel5.TabIndex = 81
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "(5)- Automaticamente - EDI- para I.S.Retail"
        '
        'Botao_consulta_isretail_tms
        '
        Me.Botao_consulta_isretail_tms.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Botao_consulta_isretail_tms.Location = New System.Drawing.Point(1646, 739)
        Me.Botao_consulta_isretail_tms.Name = "Botao_consulta_isretail_tms"
        Me.Botao_consulta_isretail_tms.Size = New System.Drawing.Size(75, 23)
        Me.Botao_consulta_isretail_tms.TabIndex = 82
        Me.Botao_consulta_isretail_tms.Text = "Consulta"
        Me.Botao_consulta_isretail_tms.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(1833, 739)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 83
        Me.Button3.Text = "Clear"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ListBox_Isretail_tms
        '
        Me.ListBox_Isretail_tms.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox_Isretail_tms.ForeColor = System.Drawing.Color.Lime
        Me.ListBox_Isretail_tms.FormattingEnabled = True
        Me.ListBox_Isretail_tms.Location = New System.Drawing.Point(1646, 785)
        Me.ListBox_Isretail_tms.Name = "ListBox_Isretail_tms"
        Me.ListBox_Isretail_tms.Size = New System.Drawing.Size(262, 225)
        Me.ListBox_Isretail_tms.TabIndex = 84
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Lime
        Me.Label30.Location = New System.Drawing.Point(1642, 698)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(173, 24)
        Me.Label30.TabIndex = 85
        Me.Label30.Text = " Isretail == > TMS"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Lime
        Me.Label31.Location = New System.Drawing.Point(1642, 41)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(262, 24)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "XML ==>NetlXserver 7Min "
        '
        'Botao_consulta_XML_Netxserver
        '
        Me.Botao_consulta_XML_Netxserver.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Botao_consulta_XML_Netxserver.Location = New System.Drawing.Point(1646, 81)
        Me.Botao_consulta_XML_Netxserver.Name = "Botao_consulta_XML_Netxserver"
        Me.Botao_consulta_XML_Netxserver.Size = New System.Drawing.Size(75, 23)
        Me.Botao_consulta_XML_Netxserver.TabIndex = 87
        Me.Botao_consulta_XML_Netxserver.Text = "Consulta"
        Me.Botao_consulta_XML_Netxserver.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(1833, 83)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 88
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ListBox_XML_to_NetlXserver
        '
        Me.ListBox_XML_to_NetlXserver.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox_XML_to_NetlXserver.ForeColor = System.Drawing.Color.Lime
        Me.ListBox_XML_to_NetlXserver.FormattingEnabled = True
        Me.ListBox_XML_to_NetlXserver.Location = New System.Drawing.Point(1646, 127)
        Me.ListBox_XML_to_NetlXserver.Name = "ListBox_XML_to_NetlXserver"
        Me.ListBox_XML_to_NetlXserver.Size = New System.Drawing.Size(262, 225)
        Me.ListBox_XML_to_NetlXserver.TabIndex = 89
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel6.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel6.Location = New System.Drawing.Point(1643, 107)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(203, 15)
        Me.LinkLabel6.TabIndex = 90
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "(3/7) - XML ==> Servidor NetXserver"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Lime
        Me.Label32.Location = New System.Drawing.Point(1642, 364)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(285, 24)
        Me.Label32.TabIndex = 91
        Me.Label32.Text = "Exportação para Sigted 5Min "
        '
        'Botao_consulta_Sigted
        '
        Me.Botao_consulta_Sigted.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Botao_consulta_Sigted.Location = New System.Drawing.Point(1646, 408)
        Me.Botao_consulta_Sigted.Name = "Botao_consulta_Sigted"
        Me.Botao_consulta_Sigted.Size = New System.Drawing.Size(75, 23)
        Me.Botao_consulta_Sigted.TabIndex = 92
        Me.Botao_consulta_Sigted.Text = "Consulta"
        Me.Botao_consulta_Sigted.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(1829, 405)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 93
        Me.Button5.Text = "Clear"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ListBox_exportação_sigted
        '
        Me.ListBox_exportação_sigted.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox_exportação_sigted.ForeColor = System.Drawing.Color.Lime
        Me.ListBox_exportação_sigted.FormattingEnabled = True
        Me.ListBox_exportação_sigted.Location = New System.Drawing.Point(1646, 451)
        Me.ListBox_exportação_sigted.Name = "ListBox_exportação_sigted"
        Me.ListBox_exportação_sigted.Size = New System.Drawing.Size(262, 225)
        Me.ListBox_exportação_sigted.TabIndex = 94
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel7.Location = New System.Drawing.Point(1643, 433)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(264, 15)
        Me.LinkLabel7.TabIndex = 95
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "(4)- Exportação para Sigted 5Min => Primavera"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MintCream
        Me.Label33.Location = New System.Drawing.Point(321, 134)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(111, 18)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "PRN11-Fact FTF"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(1807, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 18)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "By Paulo Mendes"
        '
        'Ping_Printer_Fact_FTF_Sytalio
        '
        Me.Ping_Printer_Fact_FTF_Sytalio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Printer_Fact_FTF_Sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Printer_Fact_FTF_Sytalio.Location = New System.Drawing.Point(499, 133)
        Me.Ping_Printer_Fact_FTF_Sytalio.Name = "Ping_Printer_Fact_FTF_Sytalio"
        Me.Ping_Printer_Fact_FTF_Sytalio.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Printer_Fact_FTF_Sytalio.TabIndex = 98
        Me.Ping_Printer_Fact_FTF_Sytalio.Text = "PING"
        Me.Ping_Printer_Fact_FTF_Sytalio.UseVisualStyleBackColor = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.MintCream
        Me.Label35.Location = New System.Drawing.Point(321, 157)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(119, 18)
        Me.Label35.TabIndex = 99
        Me.Label35.Text = "PRN12-Ctrl Trafeg"
        '
        'ping_Printer_Crtl_Trafeg_Sytalio
        '
        Me.ping_Printer_Crtl_Trafeg_Sytalio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_Crtl_Trafeg_Sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_Crtl_Trafeg_Sytalio.Location = New System.Drawing.Point(499, 157)
        Me.ping_Printer_Crtl_Trafeg_Sytalio.Name = "ping_Printer_Crtl_Trafeg_Sytalio"
        Me.ping_Printer_Crtl_Trafeg_Sytalio.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_Crtl_Trafeg_Sytalio.TabIndex = 100
        Me.ping_Printer_Crtl_Trafeg_Sytalio.Text = "PING"
        Me.ping_Printer_Crtl_Trafeg_Sytalio.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.MintCream
        Me.Label36.Location = New System.Drawing.Point(321, 180)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(142, 18)
        Me.Label36.TabIndex = 101
        Me.Label36.Text = "PRN13-Ctrl Factur S23"
        '
        'ping_Printer_Ctrl_Factu_Sytalio
        '
        Me.ping_Printer_Ctrl_Factu_Sytalio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_Ctrl_Factu_Sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_Ctrl_Factu_Sytalio.Location = New System.Drawing.Point(499, 181)
        Me.ping_Printer_Ctrl_Factu_Sytalio.Name = "ping_Printer_Ctrl_Factu_Sytalio"
        Me.ping_Printer_Ctrl_Factu_Sytalio.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_Ctrl_Factu_Sytalio.TabIndex = 102
        Me.ping_Printer_Ctrl_Factu_Sytalio.Text = "PING"
        Me.ping_Printer_Ctrl_Factu_Sytalio.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.MintCream
        Me.Label37.Location = New System.Drawing.Point(321, 203)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 18)
        Me.Label37.TabIndex = 103
        Me.Label37.Text = "PRN14- Sonae"
        '
        'Ping_Printer_Sonae
        '
        Me.Ping_Printer_Sonae.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Printer_Sonae.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Printer_Sonae.Location = New System.Drawing.Point(499, 203)
        Me.Ping_Printer_Sonae.Name = "Ping_Printer_Sonae"
        Me.Ping_Printer_Sonae.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Printer_Sonae.TabIndex = 104
        Me.Ping_Printer_Sonae.Text = "PING"
        Me.Ping_Printer_Sonae.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.MintCream
        Me.Label38.Location = New System.Drawing.Point(321, 226)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(84, 18)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "PRN15-DAF"
        '
        'Ping_printer_DAF_Sytalio
        '
        Me.Ping_printer_DAF_Sytalio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_printer_DAF_Sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_printer_DAF_Sytalio.Location = New System.Drawing.Point(499, 226)
        Me.Ping_printer_DAF_Sytalio.Name = "Ping_printer_DAF_Sytalio"
        Me.Ping_printer_DAF_Sytalio.Size = New System.Drawing.Size(42, 18)
        Me.Ping_printer_DAF_Sytalio.TabIndex = 106
        Me.Ping_printer_DAF_Sytalio.Text = "PING"
        Me.Ping_printer_DAF_Sytalio.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.MintCream
        Me.Label39.Location = New System.Drawing.Point(321, 249)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(78, 18)
        Me.Label39.TabIndex = 107
        Me.Label39.Text = "PRN16-STI"
        '
        'ping_Printer_STI_Sytalio
        '
        Me.ping_Printer_STI_Sytalio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_STI_Sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_STI_Sytalio.Location = New System.Drawing.Point(499, 249)
        Me.ping_Printer_STI_Sytalio.Name = "ping_Printer_STI_Sytalio"
        Me.ping_Printer_STI_Sytalio.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_STI_Sytalio.TabIndex = 108
        Me.ping_Printer_STI_Sytalio.Text = "PING"
        Me.ping_Printer_STI_Sytalio.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.MintCream
        Me.Label40.Location = New System.Drawing.Point(321, 272)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(93, 18)
        Me.Label40.TabIndex = 109
        Me.Label40.Text = "PRN17-APAC"
        '
        'ping_Printer_APAC_Sytalio
        '
        Me.ping_Printer_APAC_Sytalio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_APAC_Sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_APAC_Sytalio.Location = New System.Drawing.Point(499, 271)
        Me.ping_Printer_APAC_Sytalio.Name = "ping_Printer_APAC_Sytalio"
        Me.ping_Printer_APAC_Sytalio.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_APAC_Sytalio.TabIndex = 110
        Me.ping_Printer_APAC_Sytalio.Text = "PING"
        Me.ping_Printer_APAC_Sytalio.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.MintCream
        Me.Label41.Location = New System.Drawing.Point(562, 109)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(113, 18)
        Me.Label41.TabIndex = 111
        Me.Label41.Text = "PRN20-Escritorio"
        '
        'ping_Printer_ESC_Bridetix
        '
        Me.ping_Printer_ESC_Bridetix.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_ESC_Bridetix.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_ESC_Bridetix.Location = New System.Drawing.Point(723, 109)
        Me.ping_Printer_ESC_Bridetix.Name = "ping_Printer_ESC_Bridetix"
        Me.ping_Printer_ESC_Bridetix.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_ESC_Bridetix.TabIndex = 112
        Me.ping_Printer_ESC_Bridetix.Text = "PING"
        Me.ping_Printer_ESC_Bridetix.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.MintCream
        Me.Label42.Location = New System.Drawing.Point(562, 132)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 18)
        Me.Label42.TabIndex = 113
        Me.Label42.Text = "PRN21- Faturação"
        '
        'ping_Printer_Facturação_Bridetix
        '
        Me.ping_Printer_Facturação_Bridetix.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_Facturação_Bridetix.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_Facturação_Bridetix.Location = New System.Drawing.Point(723, 132)
        Me.ping_Printer_Facturação_Bridetix.Name = "ping_Printer_Facturação_Bridetix"
        Me.ping_Printer_Facturação_Bridetix.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_Facturação_Bridetix.TabIndex = 114
        Me.ping_Printer_Facturação_Bridetix.Text = "PING"
        Me.ping_Printer_Facturação_Bridetix.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.MintCream
        Me.Label43.Location = New System.Drawing.Point(562, 155)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(111, 18)
        Me.Label43.TabIndex = 115
        Me.Label43.Text = "PRN22-Logistica"
        '
        'Ping_Printer_Log_Bridetix
        '
        Me.Ping_Printer_Log_Bridetix.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Printer_Log_Bridetix.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Printer_Log_Bridetix.Location = New System.Drawing.Point(723, 155)
        Me.Ping_Printer_Log_Bridetix.Name = "Ping_Printer_Log_Bridetix"
        Me.Ping_Printer_Log_Bridetix.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Printer_Log_Bridetix.TabIndex = 116
        Me.Ping_Printer_Log_Bridetix.Text = "PING"
        Me.Ping_Printer_Log_Bridetix.UseVisualStyleBackColor = False
        '
        'ping_Printer_FTF_Bridetix
        '
        Me.ping_Printer_FTF_Bridetix.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_FTF_Bridetix.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_FTF_Bridetix.Location = New System.Drawing.Point(723, 201)
        Me.ping_Printer_FTF_Bridetix.Name = "ping_Printer_FTF_Bridetix"
        Me.ping_Printer_FTF_Bridetix.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_FTF_Bridetix.TabIndex = 118
        Me.ping_Printer_FTF_Bridetix.Text = "PING"
        Me.ping_Printer_FTF_Bridetix.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(318, 336)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 16)
        Me.Label45.TabIndex = 119
        Me.Label45.Text = "Aguda"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.MintCream
        Me.Label46.Location = New System.Drawing.Point(321, 368)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(100, 18)
        Me.Label46.TabIndex = 120
        Me.Label46.Text = "PRN30- Aguda"
        '
        'Ping_Printer_Aguda
        '
        Me.Ping_Printer_Aguda.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Printer_Aguda.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Printer_Aguda.Location = New System.Drawing.Point(499, 368)
        Me.Ping_Printer_Aguda.Name = "Ping_Printer_Aguda"
        Me.Ping_Printer_Aguda.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Printer_Aguda.TabIndex = 121
        Me.Ping_Printer_Aguda.Text = "PING"
        Me.Ping_Printer_Aguda.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label47.Location = New System.Drawing.Point(422, 416)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(134, 24)
        Me.Label47.TabIndex = 123
        Me.Label47.Text = "Antenas WIFI"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label48.Location = New System.Drawing.Point(782, 708)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(122, 24)
        Me.Label48.TabIndex = 124
        Me.Label48.Text = "Torniquetes"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Brown
        Me.Label49.Location = New System.Drawing.Point(751, 416)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(179, 24)
        Me.Label49.TabIndex = 125
        Me.Label49.Text = "Terminais Renova"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MintCream
        Me.Label20.Location = New System.Drawing.Point(39, 632)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 18)
        Me.Label20.TabIndex = 127
        Me.Label20.Text = "IP Publico"
        '
        'Ping_Ip_Publico
        '
        Me.Ping_Ip_Publico.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_Ip_Publico.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_Ip_Publico.Location = New System.Drawing.Point(242, 620)
        Me.Ping_Ip_Publico.Name = "Ping_Ip_Publico"
        Me.Ping_Ip_Publico.Size = New System.Drawing.Size(42, 18)
        Me.Ping_Ip_Publico.TabIndex = 128
        Me.Ping_Ip_Publico.Text = "PING"
        Me.Ping_Ip_Publico.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.MintCream
        Me.Label50.Location = New System.Drawing.Point(321, 295)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 18)
        Me.Label50.TabIndex = 129
        Me.Label50.Text = "Manutenção"
        Me.Label50.UseMnemonic = False
        '
        'ping_Printer_manutenção
        '
        Me.ping_Printer_manutenção.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ping_Printer_manutenção.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ping_Printer_manutenção.Location = New System.Drawing.Point(499, 295)
        Me.ping_Printer_manutenção.Name = "ping_Printer_manutenção"
        Me.ping_Printer_manutenção.Size = New System.Drawing.Size(42, 18)
        Me.ping_Printer_manutenção.TabIndex = 130
        Me.ping_Printer_manutenção.Text = "PING"
        Me.ping_Printer_manutenção.UseVisualStyleBackColor = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.MintCream
        Me.Label51.Location = New System.Drawing.Point(39, 584)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(39, 18)
        Me.Label51.TabIndex = 131
        Me.Label51.Text = "TMS"
        '
        'Ping_TMS
        '
        Me.Ping_TMS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Ping_TMS.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ping_TMS.Location = New System.Drawing.Point(242, 638)
        Me.Ping_TMS.Name = "Ping_TMS"
        Me.Ping_TMS.Size = New System.Drawing.Size(42, 18)
        Me.Ping_TMS.TabIndex = 132
        Me.Ping_TMS.Text = "PING"
        Me.Ping_TMS.UseVisualStyleBackColor = False
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.MintCream
        Me.Label52.Location = New System.Drawing.Point(567, 451)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(154, 18)
        Me.Label52.TabIndex = 133
        Me.Label52.Text = "AP-20 Cisco1240 Aguda"
        Me.Label52.UseMnemonic = False
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.MintCream
        Me.Label53.Location = New System.Drawing.Point(567, 475)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(154, 18)
        Me.Label53.TabIndex = 134
        Me.Label53.Text = "AP-21 Cisco1240 Aguda"
        Me.Label53.UseMnemonic = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.MintCream
        Me.Label54.Location = New System.Drawing.Point(781, 456)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(102, 18)
        Me.Label54.TabIndex = 135
        Me.Label54.Text = "Renova-Aguda"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.MintCream
        Me.Label55.Location = New System.Drawing.Point(781, 478)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(132, 18)
        Me.Label55.TabIndex = 136
        Me.Label55.Text = "Renova-Cais-Centro"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.MintCream
        Me.Label56.Location = New System.Drawing.Point(781, 500)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(126, 18)
        Me.Label56.TabIndex = 137
        Me.Label56.Text = "Renova-Cais-Norte"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.MintCream
        Me.Label57.Location = New System.Drawing.Point(781, 522)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(111, 18)
        Me.Label57.TabIndex = 138
        Me.Label57.Text = "Renova-Cais Sul"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.MintCream
        Me.Label58.Location = New System.Drawing.Point(781, 544)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(118, 18)
        Me.Label58.TabIndex = 139
        Me.Label58.Text = "Renova-Escritório"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.MintCream
        Me.Label59.Location = New System.Drawing.Point(781, 566)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(122, 18)
        Me.Label59.TabIndex = 140
        Me.Label59.Text = "Renova-FGM-ESC"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.MintCream
        Me.Label60.Location = New System.Drawing.Point(781, 588)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(122, 18)
        Me.Label60.TabIndex = 141
        Me.Label60.Text = "Renova-FGM-LOG"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.MintCream
        Me.Label61.Location = New System.Drawing.Point(781, 610)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(132, 18)
        Me.Label61.TabIndex = 142
        Me.Label61.Text = "Renova-FEF-Oficina"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.MintCream
        Me.Label62.Location = New System.Drawing.Point(781, 632)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(149, 18)
        Me.Label62.TabIndex = 143
        Me.Label62.Text = "Renova-FEF-Refeitorio"
        Me.Label62.UseMnemonic = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.MintCream
        Me.Label63.Location = New System.Drawing.Point(790, 748)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(73, 18)
        Me.Label63.TabIndex = 144
        Me.Label63.Text = "Portaria IN"
        Me.Label63.UseMnemonic = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.MintCream
        Me.Label64.Location = New System.Drawing.Point(790, 771)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(89, 18)
        Me.Label64.TabIndex = 145
        Me.Label64.Text = "Portaria OUT"
        Me.Label64.UseMnemonic = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.MintCream
        Me.Label65.Location = New System.Drawing.Point(790, 794)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(85, 18)
        Me.Label65.TabIndex = 146
        Me.Label65.Text = "Torniquete2 "
        Me.Label65.UseMnemonic = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.MintCream
        Me.Label66.Location = New System.Drawing.Point(790, 817)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(96, 18)
        Me.Label66.TabIndex = 147
        Me.Label66.Text = "Torniquete2 -1"
        Me.Label66.UseMnemonic = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.MintCream
        Me.Label67.Location = New System.Drawing.Point(790, 840)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(98, 18)
        Me.Label67.TabIndex = 148
        Me.Label67.Text = "Torniquete4 IN"
        Me.Label67.UseMnemonic = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.MintCream
        Me.Label68.Location = New System.Drawing.Point(790, 864)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(114, 18)
        Me.Label68.TabIndex = 149
        Me.Label68.Text = "Torniquete4 OUT"
        Me.Label68.UseMnemonic = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.MintCream
        Me.Label69.Location = New System.Drawing.Point(790, 887)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(101, 18)
        Me.Label69.TabIndex = 150
        Me.Label69.Text = "Torniquete 5 IN"
        Me.Label69.UseMnemonic = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.MintCream
        Me.Label70.Location = New System.Drawing.Point(790, 910)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(117, 18)
        Me.Label70.TabIndex = 151
        Me.Label70.Text = "Torniquete 5 OUT"
        Me.Label70.UseMnemonic = False
        '
        'MeuIP
        '
        Me.MeuIP.AutoSize = True
        Me.MeuIP.BackColor = System.Drawing.Color.Black
        Me.MeuIP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MeuIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MeuIP.ForeColor = System.Drawing.Color.Lime
        Me.MeuIP.Location = New System.Drawing.Point(39, 74)
        Me.MeuIP.Name = "MeuIP"
        Me.MeuIP.Size = New System.Drawing.Size(49, 22)
        Me.MeuIP.TabIndex = 152
        Me.MeuIP.Text = "My Ip"
        '
        'Open_Txt_Files
        '
        Me.Open_Txt_Files.Location = New System.Drawing.Point(38, 758)
        Me.Open_Txt_Files.Name = "Open_Txt_Files"
        Me.Open_Txt_Files.Size = New System.Drawing.Size(167, 23)
        Me.Open_Txt_Files.TabIndex = 153
        Me.Open_Txt_Files.Text = "Edit Scripts "
        Me.Open_Txt_Files.UseVisualStyleBackColor = True
        '
        'ListBox_importados_primavera
        '
        Me.ListBox_importados_primavera.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox_importados_primavera.ForeColor = System.Drawing.Color.Lime
        Me.ListBox_importados_primavera.FormattingEnabled = True
        Me.ListBox_importados_primavera.Location = New System.Drawing.Point(1008, 126)
        Me.ListBox_importados_primavera.Name = "ListBox_importados_primavera"
        Me.ListBox_importados_primavera.Size = New System.Drawing.Size(262, 225)
        Me.ListBox_importados_primavera.TabIndex = 154
        '
        'consulta_import_primavera
        '
        Me.consulta_import_primavera.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.consulta_import_primavera.Location = New System.Drawing.Point(1008, 78)
        Me.consulta_import_primavera.Name = "consulta_import_primavera"
        Me.consulta_import_primavera.Size = New System.Drawing.Size(75, 23)
        Me.consulta_import_primavera.TabIndex = 155
        Me.consulta_import_primavera.Text = "Consulta"
        Me.consulta_import_primavera.UseVisualStyleBackColor = True
        '
        'clear_prim_impo
        '
        Me.clear_prim_impo.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clear_prim_impo.Location = New System.Drawing.Point(1195, 78)
        Me.clear_prim_impo.Name = "clear_prim_impo"
        Me.clear_prim_impo.Size = New System.Drawing.Size(75, 23)
        Me.clear_prim_impo.TabIndex = 156
        Me.clear_prim_impo.Text = "Clear"
        Me.clear_prim_impo.UseVisualStyleBackColor = True
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel8.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel8.Location = New System.Drawing.Point(1005, 106)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(249, 15)
        Me.LinkLabel8.TabIndex = 157
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = " Faturação Primavera-PASTA-IMPORTADOS"
        '
        'ListBox_entradas_Primavera
        '
        Me.ListBox_entradas_Primavera.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox_entradas_Primavera.ForeColor = System.Drawing.Color.Lime
        Me.ListBox_entradas_Primavera.FormattingEnabled = True
        Me.ListBox_entradas_Primavera.Location = New System.Drawing.Point(1008, 450)
        Me.ListBox_entradas_Primavera.Name = "ListBox_entradas_Primavera"
        Me.ListBox_entradas_Primavera.Size = New System.Drawing.Size(262, 225)
        Me.ListBox_entradas_Primavera.TabIndex = 158
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel9.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel9.Location = New System.Drawing.Point(1021, 433)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(233, 15)
        Me.LinkLabel9.TabIndex = 159
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = " Faturação Primavera-PASTA-ENTRADAS"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(1008, 405)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 160
        Me.Button2.Text = "Consulta"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(1195, 405)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 161
        Me.Button6.Text = "Clear"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.MintCream
        Me.Label71.Location = New System.Drawing.Point(13, 911)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(95, 18)
        Me.Label71.TabIndex = 162
        Me.Label71.Text = "Switch Alcatel "
        Me.Label71.UseMnemonic = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.MintCream
        Me.Label72.Location = New System.Drawing.Point(567, 499)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(148, 18)
        Me.Label72.TabIndex = 163
        Me.Label72.Text = "AP-2 Cisco 1130 FGMT"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.MintCream
        Me.Label73.Location = New System.Drawing.Point(567, 523)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(148, 18)
        Me.Label73.TabIndex = 164
        Me.Label73.Text = "AP-3 Cisco 1130 FGMT"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Lime
        Me.Label74.Location = New System.Drawing.Point(1004, 41)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(283, 24)
        Me.Label74.TabIndex = 165
        Me.Label74.Text = "Files Faturação => Primavera"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.MintCream
        Me.Label75.Location = New System.Drawing.Point(321, 668)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(74, 18)
        Me.Label75.TabIndex = 166
        Me.Label75.Text = "AP-12 FEF"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.MintCream
        Me.Label76.Location = New System.Drawing.Point(321, 689)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(74, 18)
        Me.Label76.TabIndex = 167
        Me.Label76.Text = "AP-14 FEF"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.MintCream
        Me.Label77.Location = New System.Drawing.Point(321, 710)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(74, 18)
        Me.Label77.TabIndex = 168
        Me.Label77.Text = "AP-15 FEF"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.MintCream
        Me.Label78.Location = New System.Drawing.Point(321, 731)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(74, 18)
        Me.Label78.TabIndex = 169
        Me.Label78.Text = "AP-16 FEF"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.MintCream
        Me.Label79.Location = New System.Drawing.Point(321, 752)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(74, 18)
        Me.Label79.TabIndex = 170
        Me.Label79.Text = "AP-17 FEF"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.MintCream
        Me.Label80.Location = New System.Drawing.Point(321, 479)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(67, 18)
        Me.Label80.TabIndex = 171
        Me.Label80.Text = "AP-1 FEF"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.MintCream
        Me.Label81.Location = New System.Drawing.Point(321, 626)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(74, 18)
        Me.Label81.TabIndex = 172
        Me.Label81.Text = "AP-10 FEF"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.MintCream
        Me.Label82.Location = New System.Drawing.Point(321, 647)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(77, 18)
        Me.Label82.TabIndex = 173
        Me.Label82.Text = "AP-11  FEF"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'AP2fef
        '
        Me.AP2fef.AutoSize = True
        Me.AP2fef.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AP2fef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AP2fef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AP2fef.ForeColor = System.Drawing.Color.MintCream
        Me.AP2fef.Location = New System.Drawing.Point(321, 500)
        Me.AP2fef.Name = "AP2fef"
        Me.AP2fef.Size = New System.Drawing.Size(70, 18)
        Me.AP2fef.TabIndex = 174
        Me.AP2fef.Text = "AP-2  FEF"
        Me.AP2fef.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.MintCream
        Me.Label84.Location = New System.Drawing.Point(321, 521)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(70, 18)
        Me.Label84.TabIndex = 175
        Me.Label84.Text = "AP-3  FEF"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.MintCream
        Me.Label85.Location = New System.Drawing.Point(321, 542)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(67, 18)
        Me.Label85.TabIndex = 176
        Me.Label85.Text = "AP-4 FEF"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.MintCream
        Me.Label86.Location = New System.Drawing.Point(321, 563)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(67, 18)
        Me.Label86.TabIndex = 177
        Me.Label86.Text = "AP-5 FEF"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.MintCream
        Me.Label87.Location = New System.Drawing.Point(321, 584)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(67, 18)
        Me.Label87.TabIndex = 178
        Me.Label87.Text = "AP-6 FEF"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.MintCream
        Me.Label88.Location = New System.Drawing.Point(321, 605)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(67, 18)
        Me.Label88.TabIndex = 179
        Me.Label88.Text = "AP-7 FEF"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.MintCream
        Me.Label89.Location = New System.Drawing.Point(321, 451)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(126, 18)
        Me.Label89.TabIndex = 180
        Me.Label89.Text = "Cisco Air Controller "
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.MintCream
        Me.Label90.Location = New System.Drawing.Point(567, 571)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(80, 18)
        Me.Label90.TabIndex = 181
        Me.Label90.Text = "AP-1 FGMT"
        Me.Label90.UseMnemonic = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.MintCream
        Me.Label91.Location = New System.Drawing.Point(567, 595)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(80, 18)
        Me.Label91.TabIndex = 182
        Me.Label91.Text = "AP-2 FGMT"
        Me.Label91.UseMnemonic = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.MintCream
        Me.Label92.Location = New System.Drawing.Point(567, 619)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(80, 18)
        Me.Label92.TabIndex = 183
        Me.Label92.Text = "AP-3 FGMT"
        Me.Label92.UseMnemonic = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.MintCream
        Me.Label93.Location = New System.Drawing.Point(567, 643)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(80, 18)
        Me.Label93.TabIndex = 184
        Me.Label93.Text = "AP-4 FGMT"
        Me.Label93.UseMnemonic = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.MintCream
        Me.Label94.Location = New System.Drawing.Point(567, 667)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(83, 18)
        Me.Label94.TabIndex = 185
        Me.Label94.Text = "AP-5  FGMT"
        Me.Label94.UseMnemonic = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.MintCream
        Me.Label95.Location = New System.Drawing.Point(567, 691)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(83, 18)
        Me.Label95.TabIndex = 186
        Me.Label95.Text = "AP-6  FGMT"
        Me.Label95.UseMnemonic = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.MintCream
        Me.Label96.Location = New System.Drawing.Point(567, 715)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(83, 18)
        Me.Label96.TabIndex = 187
        Me.Label96.Text = "AP-7  FGMT"
        Me.Label96.UseMnemonic = False
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.MintCream
        Me.Label97.Location = New System.Drawing.Point(567, 739)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(83, 18)
        Me.Label97.TabIndex = 188
        Me.Label97.Text = "AP-8  FGMT"
        Me.Label97.UseMnemonic = False
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.MintCream
        Me.Label98.Location = New System.Drawing.Point(567, 763)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(83, 18)
        Me.Label98.TabIndex = 189
        Me.Label98.Text = "AP-9  FGMT"
        Me.Label98.UseMnemonic = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Red
        Me.Label99.Location = New System.Drawing.Point(422, 794)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(74, 24)
        Me.Label99.TabIndex = 190
        Me.Label99.Text = "Tuneis"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(559, 817)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(78, 16)
        Me.Label100.TabIndex = 192
        Me.Label100.Text = "Bridetix"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(313, 817)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(54, 16)
        Me.Label101.TabIndex = 191
        Me.Label101.Text = "Sytalio"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.MintCream
        Me.Label102.Location = New System.Drawing.Point(317, 848)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(92, 18)
        Me.Label102.TabIndex = 193
        Me.Label102.Text = "Tunel-10.0.0.1"
        Me.Label102.UseMnemonic = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.MintCream
        Me.Label103.Location = New System.Drawing.Point(317, 868)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(120, 18)
        Me.Label103.TabIndex = 194
        Me.Label103.Text = "Tunel-172.20.1.254"
        Me.Label103.UseMnemonic = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.MintCream
        Me.Label104.Location = New System.Drawing.Point(317, 888)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(113, 18)
        Me.Label104.TabIndex = 195
        Me.Label104.Text = "Tunel-172.20.10.1"
        Me.Label104.UseMnemonic = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.MintCream
        Me.Label105.Location = New System.Drawing.Point(317, 908)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(201, 18)
        Me.Label105.TabIndex = 196
        Me.Label105.Text = "Tunel-FEF NODE1 -192.168.32.1"
        Me.Label105.UseMnemonic = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.MintCream
        Me.Label106.Location = New System.Drawing.Point(563, 848)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(113, 18)
        Me.Label106.TabIndex = 197
        Me.Label106.Text = "Tunel-172.20.20.1"
        Me.Label106.UseMnemonic = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.MintCream
        Me.Label107.Location = New System.Drawing.Point(563, 868)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(127, 18)
        Me.Label107.TabIndex = 198
        Me.Label107.Text = "Tunel-192.168.100.1"
        Me.Label107.UseMnemonic = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.MintCream
        Me.Label108.Location = New System.Drawing.Point(563, 888)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(120, 18)
        Me.Label108.TabIndex = 199
        Me.Label108.Text = "Tunel-192.168.11.1"
        Me.Label108.UseMnemonic = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.MintCream
        Me.Label109.Location = New System.Drawing.Point(563, 908)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(127, 18)
        Me.Label109.TabIndex = 200
        Me.Label109.Text = "Tunel-192.168.120.1"
        Me.Label109.UseMnemonic = False
        '
        'Label_Email_Kerio
        '
        Me.Label_Email_Kerio.AutoSize = True
        Me.Label_Email_Kerio.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Email_Kerio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Email_Kerio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Email_Kerio.ForeColor = System.Drawing.Color.MintCream
        Me.Label_Email_Kerio.Location = New System.Drawing.Point(38, 656)
        Me.Label_Email_Kerio.Name = "Label_Email_Kerio"
        Me.Label_Email_Kerio.Size = New System.Drawing.Size(78, 18)
        Me.Label_Email_Kerio.TabIndex = 201
        Me.Label_Email_Kerio.Text = "Email Kerio"
        '
        'LinkLabelSAPIGLO
        '
        Me.LinkLabelSAPIGLO.AutoSize = True
        Me.LinkLabelSAPIGLO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelSAPIGLO.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabelSAPIGLO.Location = New System.Drawing.Point(778, 344)
        Me.LinkLabelSAPIGLO.Name = "LinkLabelSAPIGLO"
        Me.LinkLabelSAPIGLO.Size = New System.Drawing.Size(61, 15)
        Me.LinkLabelSAPIGLO.TabIndex = 202
        Me.LinkLabelSAPIGLO.TabStop = True
        Me.LinkLabelSAPIGLO.Text = "SAP IGLO"
        '
        'Label_Portal_Sytalio
        '
        Me.Label_Portal_Sytalio.AutoSize = True
        Me.Label_Portal_Sytalio.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Portal_Sytalio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Portal_Sytalio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Portal_Sytalio.ForeColor = System.Drawing.Color.MintCream
        Me.Label_Portal_Sytalio.Location = New System.Drawing.Point(39, 680)
        Me.Label_Portal_Sytalio.Name = "Label_Portal_Sytalio"
        Me.Label_Portal_Sytalio.Size = New System.Drawing.Size(90, 18)
        Me.Label_Portal_Sytalio.TabIndex = 203
        Me.Label_Portal_Sytalio.Text = "Portal Sytalio "
        Me.Label_Portal_Sytalio.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelXeroxAPACFrigo
        '
        Me.LabelXeroxAPACFrigo.AutoSize = True
        Me.LabelXeroxAPACFrigo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelXeroxAPACFrigo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelXeroxAPACFrigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXeroxAPACFrigo.ForeColor = System.Drawing.Color.MintCream
        Me.LabelXeroxAPACFrigo.Location = New System.Drawing.Point(562, 178)
        Me.LabelXeroxAPACFrigo.Name = "LabelXeroxAPACFrigo"
        Me.LabelXeroxAPACFrigo.Size = New System.Drawing.Size(133, 18)
        Me.LabelXeroxAPACFrigo.TabIndex = 204
        Me.LabelXeroxAPACFrigo.Text = "PRN23 -Xerox APAC"
        '
        'ButtonPingXeroxAPACFri
        '
        Me.ButtonPingXeroxAPACFri.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPingXeroxAPACFri.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPingXeroxAPACFri.Location = New System.Drawing.Point(723, 178)
        Me.ButtonPingXeroxAPACFri.Name = "ButtonPingXeroxAPACFri"
        Me.ButtonPingXeroxAPACFri.Size = New System.Drawing.Size(42, 18)
        Me.ButtonPingXeroxAPACFri.TabIndex = 205
        Me.ButtonPingXeroxAPACFri.Text = "PING"
        Me.ButtonPingXeroxAPACFri.UseVisualStyleBackColor = False
        '
        'datahora
        '
        Me.datahora.AutoSize = True
        Me.datahora.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.datahora.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.datahora.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.datahora.ForeColor = System.Drawing.Color.MintCream
        Me.datahora.Location = New System.Drawing.Point(176, 47)
        Me.datahora.Name = "datahora"
        Me.datahora.Size = New System.Drawing.Size(66, 18)
        Me.datahora.TabIndex = 207
        Me.datahora.Text = "Datahora"
        '
        'Labelempgest
        '
        Me.Labelempgest.AutoSize = True
        Me.Labelempgest.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelempgest.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Labelempgest.Location = New System.Drawing.Point(44, 794)
        Me.Labelempgest.Name = "Labelempgest"
        Me.Labelempgest.Size = New System.Drawing.Size(164, 24)
        Me.Labelempgest.TabIndex = 208
        Me.Labelempgest.Text = "Antena Empgest"
        Me.Labelempgest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Labelempest
        '
        Me.Labelempest.AutoSize = True
        Me.Labelempest.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Labelempest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labelempest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelempest.ForeColor = System.Drawing.Color.MintCream
        Me.Labelempest.Location = New System.Drawing.Point(48, 831)
        Me.Labelempest.Name = "Labelempest"
        Me.Labelempest.Size = New System.Drawing.Size(64, 18)
        Me.Labelempest.TabIndex = 209
        Me.Labelempest.Text = "Empgest"
        Me.Labelempest.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Purple
        Me.Label83.Location = New System.Drawing.Point(92, 862)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(86, 24)
        Me.Label83.TabIndex = 211
        Me.Label83.Text = "Switch's"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(184, 893)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(54, 16)
        Me.Label110.TabIndex = 212
        Me.Label110.Text = "Sytalio"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label111.Location = New System.Drawing.Point(29, 890)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(78, 16)
        Me.Label111.TabIndex = 213
        Me.Label111.Text = "Bridetix"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label_Aguda_Rico_Reserva
        '
        Me.Label_Aguda_Rico_Reserva.AutoSize = True
        Me.Label_Aguda_Rico_Reserva.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Aguda_Rico_Reserva.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Aguda_Rico_Reserva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aguda_Rico_Reserva.ForeColor = System.Drawing.Color.MintCream
        Me.Label_Aguda_Rico_Reserva.Location = New System.Drawing.Point(321, 387)
        Me.Label_Aguda_Rico_Reserva.Name = "Label_Aguda_Rico_Reserva"
        Me.Label_Aguda_Rico_Reserva.Size = New System.Drawing.Size(155, 18)
        Me.Label_Aguda_Rico_Reserva.TabIndex = 214
        Me.Label_Aguda_Rico_Reserva.Text = "FSNPR17- Aguda Ricou"
        '
        'Button_Pinga_Richo_Aguda
        '
        Me.Button_Pinga_Richo_Aguda.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Pinga_Richo_Aguda.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pinga_Richo_Aguda.Location = New System.Drawing.Point(499, 387)
        Me.Button_Pinga_Richo_Aguda.Name = "Button_Pinga_Richo_Aguda"
        Me.Button_Pinga_Richo_Aguda.Size = New System.Drawing.Size(42, 18)
        Me.Button_Pinga_Richo_Aguda.TabIndex = 215
        Me.Button_Pinga_Richo_Aguda.Text = "PING"
        Me.Button_Pinga_Richo_Aguda.UseVisualStyleBackColor = False
        '
        'York_Maquina_virtual
        '
        Me.York_Maquina_virtual.AutoSize = True
        Me.York_Maquina_virtual.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.York_Maquina_virtual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.York_Maquina_virtual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.York_Maquina_virtual.ForeColor = System.Drawing.Color.MintCream
        Me.York_Maquina_virtual.Location = New System.Drawing.Point(39, 704)
        Me.York_Maquina_virtual.Name = "York_Maquina_virtual"
        Me.York_Maquina_virtual.Size = New System.Drawing.Size(133, 18)
        Me.York_Maquina_virtual.TabIndex = 216
        Me.York_Maquina_virtual.Text = "York Maquina Virtual"
        Me.York_Maquina_virtual.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'York_Conversor
        '
        Me.York_Conversor.AutoSize = True
        Me.York_Conversor.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.York_Conversor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.York_Conversor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.York_Conversor.ForeColor = System.Drawing.Color.MintCream
        Me.York_Conversor.Location = New System.Drawing.Point(39, 728)
        Me.York_Conversor.Name = "York_Conversor"
        Me.York_Conversor.Size = New System.Drawing.Size(110, 18)
        Me.York_Conversor.TabIndex = 217
        Me.York_Conversor.Text = "York - Conversor"
        Me.York_Conversor.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ListBox_erros_Primavera
        '
        Me.ListBox_erros_Primavera.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ListBox_erros_Primavera.ForeColor = System.Drawing.Color.Lime
        Me.ListBox_erros_Primavera.FormattingEnabled = True
        Me.ListBox_erros_Primavera.Location = New System.Drawing.Point(1008, 752)
        Me.ListBox_erros_Primavera.Name = "ListBox_erros_Primavera"
        Me.ListBox_erros_Primavera.Size = New System.Drawing.Size(262, 225)
        Me.ListBox_erros_Primavera.TabIndex = 218
        '
        'LinkLabel_erros_Primavera_Sytalio
        '
        Me.LinkLabel_erros_Primavera_Sytalio.AutoSize = True
        Me.LinkLabel_erros_Primavera_Sytalio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel_erros_Primavera_Sytalio.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel_erros_Primavera_Sytalio.Location = New System.Drawing.Point(1005, 734)
        Me.LinkLabel_erros_Primavera_Sytalio.Name = "LinkLabel_erros_Primavera_Sytalio"
        Me.LinkLabel_erros_Primavera_Sytalio.Size = New System.Drawing.Size(212, 15)
        Me.LinkLabel_erros_Primavera_Sytalio.TabIndex = 219
        Me.LinkLabel_erros_Primavera_Sytalio.TabStop = True
        Me.LinkLabel_erros_Primavera_Sytalio.Text = " Faturação Primavera-PASTA-ERROS"
        '
        'Button_erros_primavera_sytalio
        '
        Me.Button_erros_primavera_sytalio.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_erros_primavera_sytalio.Location = New System.Drawing.Point(1008, 708)
        Me.Button_erros_primavera_sytalio.Name = "Button_erros_primavera_sytalio"
        Me.Button_erros_primavera_sytalio.Size = New System.Drawing.Size(75, 23)
        Me.Button_erros_primavera_sytalio.TabIndex = 220
        Me.Button_erros_primavera_sytalio.Text = "Consulta"
        Me.Button_erros_primavera_sytalio.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1195, 708)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 221
        Me.Button1.Text = "Clear"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Lime
        Me.Label25.Location = New System.Drawing.Point(1093, 76)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(93, 24)
        Me.Label25.TabIndex = 222
        Me.Label25.Text = "SYTALIO"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Lime
        Me.Label26.Location = New System.Drawing.Point(1093, 404)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 24)
        Me.Label26.TabIndex = 223
        Me.Label26.Text = "SYTALIO"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Lime
        Me.Label27.Location = New System.Drawing.Point(1093, 707)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 24)
        Me.Label27.TabIndex = 224
        Me.Label27.Text = "SYTALIO"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1964, 882)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button_erros_primavera_sytalio)
        Me.Controls.Add(Me.LinkLabel_erros_Primavera_Sytalio)
        Me.Controls.Add(Me.ListBox_erros_Primavera)
        Me.Controls.Add(Me.York_Conversor)
        Me.Controls.Add(Me.York_Maquina_virtual)
        Me.Controls.Add(Me.Button_Pinga_Richo_Aguda)
        Me.Controls.Add(Me.Label_Aguda_Rico_Reserva)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Labelempest)
        Me.Controls.Add(Me.Labelempgest)
        Me.Controls.Add(Me.datahora)
        Me.Controls.Add(BtnShell)
        Me.Controls.Add(Me.ButtonPingXeroxAPACFri)
        Me.Controls.Add(Me.LabelXeroxAPACFrigo)
        Me.Controls.Add(Me.Label_Portal_Sytalio)
        Me.Controls.Add(Me.LinkLabelSAPIGLO)
        Me.Controls.Add(Me.Label_Email_Kerio)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.AP2fef)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.LinkLabel9)
        Me.Controls.Add(Me.ListBox_entradas_Primavera)
        Me.Controls.Add(Me.LinkLabel8)
        Me.Controls.Add(Me.clear_prim_impo)
        Me.Controls.Add(Me.consulta_import_primavera)
        Me.Controls.Add(Me.ListBox_importados_primavera)
        Me.Controls.Add(Me.Open_Txt_Files)
        Me.Controls.Add(Me.MeuIP)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Ping_TMS)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.ping_Printer_manutenção)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Ping_Ip_Publico)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Ping_Printer_Aguda)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.ping_Printer_FTF_Bridetix)
        Me.Controls.Add(Me.Ping_Printer_Log_Bridetix)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.ping_Printer_Facturação_Bridetix)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.ping_Printer_ESC_Bridetix)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.ping_Printer_APAC_Sytalio)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.ping_Printer_STI_Sytalio)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Ping_printer_DAF_Sytalio)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Ping_Printer_Sonae)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.ping_Printer_Ctrl_Factu_Sytalio)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ping_Printer_Crtl_Trafeg_Sytalio)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Ping_Printer_Fact_FTF_Sytalio)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.LinkLabel7)
        Me.Controls.Add(Me.ListBox_exportação_sigted)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Botao_consulta_Sigted)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.LinkLabel6)
        Me.Controls.Add(Me.ListBox_XML_to_NetlXserver)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Botao_consulta_XML_Netxserver)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ListBox_Isretail_tms)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Botao_consulta_isretail_tms)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.Botão_consulta_clear)
        Me.Controls.Add(Me.Listbox_pedidos_tms)
        Me.Controls.Add(Me.botao_consulta_pedidos_tms)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Ping_Printer_Sytalio_ESC)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Nagios)
        Me.Controls.Add(Me.Papercut)
        Me.Controls.Add(Me.Resolve_Spiceworks)
        Me.Controls.Add(Me.Blog_Sytalio)
        Me.Controls.Add(Me.Asana)
        Me.Controls.Add(Me.Email_Sytalio_WEB)
        Me.Controls.Add(Me.TMS_Consola_Admin)
        Me.Controls.Add(Me.Ping_Isretail)
        Me.Controls.Add(Me.Ping_Internet)
        Me.Controls.Add(Me.Ping_Watchguard)
        Me.Controls.Add(Me.Ping_SpiceWorks)
        Me.Controls.Add(Me.Ping_GestaoEnergia)
        Me.Controls.Add(Me.Ping_Primavera_Webcentral)
        Me.Controls.Add(Me.Ping_SQL_Primavera)
        Me.Controls.Add(Me.Ping_Kaspersky)
        Me.Controls.Add(Me.Ping_Idonic)
        Me.Controls.Add(Me.Ping_Empgest)
        Me.Controls.Add(Me.Ping_EDI)
        Me.Controls.Add(Me.Ping_Oldterra)
        Me.Controls.Add(Me.Ping_Careltemp)
        Me.Controls.Add(Me.Ping_Captemp)
        Me.Controls.Add(Me.Ping_Printserver)
        Me.Controls.Add(Me.Ping_Renova)
        Me.Controls.Add(Me.Ping_Terminal_Server_02)
        Me.Controls.Add(Me.Ping_AD_Cloud)
        Me.Controls.Add(Me.Ping_Active_Directory_04)
        Me.Controls.Add(Me.Ping_File_Share_Terra)
        Me.Controls.Add(Me.Ping_File_Share_Cloud)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Bridetix)
        Me.Controls.Add(Me.Sytalio)
        Me.Controls.Add(Me.networktool)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Impressoras)
        Me.Controls.Add(Me.Servidores)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.RightToLeftLayout = True
        Me.Text = "Network Tool - Sytalio Entrepostos Frigorificos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
