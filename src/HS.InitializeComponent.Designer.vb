Partial Class HS
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich. Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HS))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Akt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerErstellenbtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerStartenbtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServerStoppenbtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.Settingbtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonsoleBtn = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogKonsole = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HSControl = New System.Windows.Forms.TabControl()
        Me.Startseite = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.So_Gehts_View = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Neuigkeiten_View = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.ES_View = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Settings = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.blacklistpanel = New System.Windows.Forms.Panel()
        Me.blacklistbtn = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.whitelistpanel = New System.Windows.Forms.Panel()
        Me.Whitelistbtn = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Logspanel = New System.Windows.Forms.Panel()
        Me.Logsbtn = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Datenbankpanel = New System.Windows.Forms.Panel()
        Me.Datenbankbutton = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Dateipanel = New System.Windows.Forms.Panel()
        Me.Filetbtn = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Abfragepanel = New System.Windows.Forms.Panel()
        Me.Abfragebtn = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Sourcepanel = New System.Windows.Forms.Panel()
        Me.Dateibtn = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Verbindungspanel = New System.Windows.Forms.Panel()
        Me.Verbindungbtn = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Verbindung = New System.Windows.Forms.TabPage()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Network_IP = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Private_IP = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CreateVServer_I = New System.Windows.Forms.CheckBox()
        Me.Standart_IP_I = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Standart_Port_I = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Source = New System.Windows.Forms.TabPage()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.maschine_ID_i = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Standart_LizensPfad_I = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AbfrageKonsole = New System.Windows.Forms.TabPage()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Skipbf_I = New System.Windows.Forms.CheckBox()
        Me.Query_port_i = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.query_IP_I = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Datei_Übertragung = New System.Windows.Forms.TabPage()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Datei_Ip_I = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Filet_port_I = New System.Windows.Forms.TextBox()
        Me.Datenbank = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Dbconnections_I = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Delete_DB_I = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Db_logclientstage_I = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Db_logstage_I = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Db_SQL_Createpath_I = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.DB_SQL_Path_I = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Db_Plugin_Parameter_I = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DB_Plugin_I = New System.Windows.Forms.TextBox()
        Me.Logs = New System.Windows.Forms.TabPage()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Appendlog_I = New System.Windows.Forms.CheckBox()
        Me.Log_OnOff_I = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Logs_Savepath_I = New System.Windows.Forms.TextBox()
        Me.Whitelist = New System.Windows.Forms.TabPage()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Save_Whitelist = New System.Windows.Forms.Button()
        Me.Allowed_IP_I = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Blacklist = New System.Windows.Forms.TabPage()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Unallowed_ips_I = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Konsole = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Font_Log_Konsole = New System.Windows.Forms.Button()
        Me.Farbig_Log_Konsole = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KonsoleBox = New System.Windows.Forms.RichTextBox()
        Me.QueryKonsole = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Login = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Login_Login = New System.Windows.Forms.Button()
        Me.Login_savedata = New System.Windows.Forms.CheckBox()
        Me.Login_Forgetpasswort = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Loginadresse = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Loginpasswort = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.LoginName = New System.Windows.Forms.TextBox()
        Me.Query_Konsole = New System.Windows.Forms.TabPage()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Queryinputbox = New System.Windows.Forms.TextBox()
        Me.Conninfos = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Query_konsole_Box = New System.Windows.Forms.RichTextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.sendBefehlbtn = New System.Windows.Forms.Button()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Commandsearch = New System.Windows.Forms.TextBox()
        Me.CommandSammlung = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Commandoutput = New System.Windows.Forms.RichTextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.User = New System.Windows.Forms.DataGridView()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Servergroups = New System.Windows.Forms.DataGridView()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Channels = New System.Windows.Forms.DataGridView()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.queryInfo = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Server = New System.Windows.Forms.DataGridView()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Hamachi = New System.Windows.Forms.TabPage()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.WerbungP = New System.Windows.Forms.Panel()
        Me.WerbungB = New System.Windows.Forms.WebBrowser()
        Me.InfoTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Network = New System.Windows.Forms.Label()
        Me.SConn = New System.Windows.Forms.Label()
        Me.Update = New System.Windows.Forms.Label()
        Me.WarnTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.WerbungP2 = New System.Windows.Forms.Panel()
        Me.MenuStrip1.SuspendLayout()
        Me.HSControl.SuspendLayout()
        Me.Startseite.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Settings.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.blacklistpanel.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.whitelistpanel.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Logspanel.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Datenbankpanel.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Dateipanel.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Abfragepanel.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sourcepanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Verbindungspanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Verbindung.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Source.SuspendLayout()
        Me.AbfrageKonsole.SuspendLayout()
        Me.Datei_Übertragung.SuspendLayout()
        Me.Datenbank.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Logs.SuspendLayout()
        Me.Whitelist.SuspendLayout()
        Me.Blacklist.SuspendLayout()
        Me.Konsole.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.QueryKonsole.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Login.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Query_Konsole.SuspendLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.User, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.Servergroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.Channels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel25.SuspendLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel26.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel27.SuspendLayout()
        CType(Me.Server, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel28.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Hamachi.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.WerbungP.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Akt, Me.ToolStripMenuItem1, Me.ServerErstellenbtn, Me.ServerStartenbtn, Me.ServerStoppenbtn, Me.Settingbtn, Me.KonsoleBtn, Me.LogKonsole, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.ToolStripMenuItem3})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1274, 27)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Akt
        '
        Me.Akt.Image = CType(resources.GetObject("Akt.Image"), System.Drawing.Image)
        Me.Akt.Name = "Akt"
        Me.Akt.Size = New System.Drawing.Size(28, 23)
        Me.Akt.ToolTipText = "Aktualisieren"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(28, 23)
        Me.ToolStripMenuItem1.ToolTipText = "Startseite"
        '
        'ServerErstellenbtn
        '
        Me.ServerErstellenbtn.Image = CType(resources.GetObject("ServerErstellenbtn.Image"), System.Drawing.Image)
        Me.ServerErstellenbtn.Name = "ServerErstellenbtn"
        Me.ServerErstellenbtn.Size = New System.Drawing.Size(130, 23)
        Me.ServerErstellenbtn.Text = "Server Erstellen"
        '
        'ServerStartenbtn
        '
        Me.ServerStartenbtn.Image = CType(resources.GetObject("ServerStartenbtn.Image"), System.Drawing.Image)
        Me.ServerStartenbtn.Name = "ServerStartenbtn"
        Me.ServerStartenbtn.Size = New System.Drawing.Size(119, 23)
        Me.ServerStartenbtn.Text = "ServerStarten"
        '
        'ServerStoppenbtn
        '
        Me.ServerStoppenbtn.Image = CType(resources.GetObject("ServerStoppenbtn.Image"), System.Drawing.Image)
        Me.ServerStoppenbtn.Name = "ServerStoppenbtn"
        Me.ServerStoppenbtn.Size = New System.Drawing.Size(126, 23)
        Me.ServerStoppenbtn.Text = "ServerStoppen"
        '
        'Settingbtn
        '
        Me.Settingbtn.Image = CType(resources.GetObject("Settingbtn.Image"), System.Drawing.Image)
        Me.Settingbtn.Name = "Settingbtn"
        Me.Settingbtn.Size = New System.Drawing.Size(156, 23)
        Me.Settingbtn.Text = "ServerEinstellungen"
        '
        'KonsoleBtn
        '
        Me.KonsoleBtn.Image = CType(resources.GetObject("KonsoleBtn.Image"), System.Drawing.Image)
        Me.KonsoleBtn.Name = "KonsoleBtn"
        Me.KonsoleBtn.Size = New System.Drawing.Size(131, 23)
        Me.KonsoleBtn.Text = "Admin-Konsole"
        '
        'LogKonsole
        '
        Me.LogKonsole.Image = CType(resources.GetObject("LogKonsole.Image"), System.Drawing.Image)
        Me.LogKonsole.Name = "LogKonsole"
        Me.LogKonsole.Size = New System.Drawing.Size(112, 23)
        Me.LogKonsole.Text = "Log Konsole"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(90, 23)
        Me.ToolStripMenuItem2.Text = "Hamachi"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(63, 23)
        Me.ToolStripMenuItem4.Text = "Wiki"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(86, 23)
        Me.ToolStripMenuItem3.Text = "Support"
        '
        'HSControl
        '
        Me.HSControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HSControl.Controls.Add(Me.Startseite)
        Me.HSControl.Controls.Add(Me.Settings)
        Me.HSControl.Controls.Add(Me.Konsole)
        Me.HSControl.Controls.Add(Me.QueryKonsole)
        Me.HSControl.Controls.Add(Me.Hamachi)
        Me.HSControl.Location = New System.Drawing.Point(0, 3)
        Me.HSControl.Name = "HSControl"
        Me.HSControl.SelectedIndex = 0
        Me.HSControl.Size = New System.Drawing.Size(1285, 678)
        Me.HSControl.TabIndex = 1
        '
        'Startseite
        '
        Me.Startseite.BackColor = System.Drawing.Color.Gainsboro
        Me.Startseite.Controls.Add(Me.Panel12)
        Me.Startseite.Location = New System.Drawing.Point(4, 22)
        Me.Startseite.Name = "Startseite"
        Me.Startseite.Padding = New System.Windows.Forms.Padding(3)
        Me.Startseite.Size = New System.Drawing.Size(1277, 652)
        Me.Startseite.TabIndex = 0
        Me.Startseite.Text = "Startseite"
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.Panel15)
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Label29)
        Me.Panel12.Controls.Add(Me.Label9)
        Me.Panel12.Controls.Add(Me.Label7)
        Me.Panel12.Location = New System.Drawing.Point(154, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(961, 637)
        Me.Panel12.TabIndex = 0
        '
        'Panel15
        '
        Me.Panel15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Panel15.Controls.Add(Me.So_Gehts_View)
        Me.Panel15.Location = New System.Drawing.Point(511, 73)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(403, 554)
        Me.Panel15.TabIndex = 150
        '
        'So_Gehts_View
        '
        Me.So_Gehts_View.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.So_Gehts_View.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.So_Gehts_View.Dock = System.Windows.Forms.DockStyle.Fill
        Me.So_Gehts_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.So_Gehts_View.ForeColor = System.Drawing.SystemColors.Highlight
        Me.So_Gehts_View.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.So_Gehts_View.Location = New System.Drawing.Point(0, 0)
        Me.So_Gehts_View.Name = "So_Gehts_View"
        Me.So_Gehts_View.Size = New System.Drawing.Size(403, 554)
        Me.So_Gehts_View.TabIndex = 1
        Me.So_Gehts_View.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 403
        '
        'Panel14
        '
        Me.Panel14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel14.Controls.Add(Me.Neuigkeiten_View)
        Me.Panel14.Location = New System.Drawing.Point(43, 382)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(403, 122)
        Me.Panel14.TabIndex = 149
        '
        'Neuigkeiten_View
        '
        Me.Neuigkeiten_View.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Neuigkeiten_View.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.Neuigkeiten_View.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Neuigkeiten_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Neuigkeiten_View.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Neuigkeiten_View.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.Neuigkeiten_View.Location = New System.Drawing.Point(0, 0)
        Me.Neuigkeiten_View.Name = "Neuigkeiten_View"
        Me.Neuigkeiten_View.Size = New System.Drawing.Size(403, 122)
        Me.Neuigkeiten_View.TabIndex = 0
        Me.Neuigkeiten_View.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 403
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel13.Controls.Add(Me.ES_View)
        Me.Panel13.Location = New System.Drawing.Point(43, 73)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(403, 248)
        Me.Panel13.TabIndex = 148
        '
        'ES_View
        '
        Me.ES_View.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ES_View.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ES_View.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ES_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ES_View.ForeColor = System.Drawing.SystemColors.Highlight
        Me.ES_View.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ES_View.Location = New System.Drawing.Point(0, 0)
        Me.ES_View.Name = "ES_View"
        Me.ES_View.Size = New System.Drawing.Size(403, 248)
        Me.ES_View.TabIndex = 1
        Me.ES_View.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 403
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(533, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(118, 40)
        Me.Label29.TabIndex = 147
        Me.Label29.Text = "So Gehts!"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(63, 330)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(146, 40)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "Neuigkeiten:"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(63, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(161, 40)
        Me.Label7.TabIndex = 145
        Me.Label7.Text = "Erste Schritte"
        '
        'Settings
        '
        Me.Settings.Controls.Add(Me.Panel2)
        Me.Settings.Controls.Add(Me.PictureBox9)
        Me.Settings.Controls.Add(Me.Button3)
        Me.Settings.Controls.Add(Me.blacklistpanel)
        Me.Settings.Controls.Add(Me.whitelistpanel)
        Me.Settings.Controls.Add(Me.Logspanel)
        Me.Settings.Controls.Add(Me.Datenbankpanel)
        Me.Settings.Controls.Add(Me.Dateipanel)
        Me.Settings.Controls.Add(Me.Abfragepanel)
        Me.Settings.Controls.Add(Me.Sourcepanel)
        Me.Settings.Controls.Add(Me.Verbindungspanel)
        Me.Settings.Controls.Add(Me.TabControl1)
        Me.Settings.Location = New System.Drawing.Point(4, 22)
        Me.Settings.Name = "Settings"
        Me.Settings.Padding = New System.Windows.Forms.Padding(3)
        Me.Settings.Size = New System.Drawing.Size(1277, 652)
        Me.Settings.TabIndex = 1
        Me.Settings.Text = "TabPage2"
        Me.Settings.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Location = New System.Drawing.Point(309, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(972, 28)
        Me.Panel2.TabIndex = 17
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(114, 538)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 16
        Me.PictureBox9.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Button3.Location = New System.Drawing.Point(100, 533)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(199, 30)
        Me.Button3.TabIndex = 15
        Me.Button3.Text = "Einstellungen Speichern"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = False
        '
        'blacklistpanel
        '
        Me.blacklistpanel.BackColor = System.Drawing.Color.Gainsboro
        Me.blacklistpanel.Controls.Add(Me.blacklistbtn)
        Me.blacklistpanel.Controls.Add(Me.Label31)
        Me.blacklistpanel.Controls.Add(Me.PictureBox7)
        Me.blacklistpanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blacklistpanel.Location = New System.Drawing.Point(2, 462)
        Me.blacklistpanel.Name = "blacklistpanel"
        Me.blacklistpanel.Size = New System.Drawing.Size(309, 65)
        Me.blacklistpanel.TabIndex = 14
        '
        'blacklistbtn
        '
        Me.blacklistbtn.AutoSize = True
        Me.blacklistbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.blacklistbtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blacklistbtn.Location = New System.Drawing.Point(72, 19)
        Me.blacklistbtn.Name = "blacklistbtn"
        Me.blacklistbtn.Size = New System.Drawing.Size(96, 28)
        Me.blacklistbtn.TabIndex = 4
        Me.blacklistbtn.Text = "IP Blacklist"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Silver
        Me.Label31.Location = New System.Drawing.Point(263, 13)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 42)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "▷"
        Me.Label31.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'whitelistpanel
        '
        Me.whitelistpanel.BackColor = System.Drawing.Color.Gainsboro
        Me.whitelistpanel.Controls.Add(Me.Whitelistbtn)
        Me.whitelistpanel.Controls.Add(Me.Label33)
        Me.whitelistpanel.Controls.Add(Me.PictureBox8)
        Me.whitelistpanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.whitelistpanel.Location = New System.Drawing.Point(2, 397)
        Me.whitelistpanel.Name = "whitelistpanel"
        Me.whitelistpanel.Size = New System.Drawing.Size(309, 65)
        Me.whitelistpanel.TabIndex = 13
        '
        'Whitelistbtn
        '
        Me.Whitelistbtn.AutoSize = True
        Me.Whitelistbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Whitelistbtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Whitelistbtn.Location = New System.Drawing.Point(72, 19)
        Me.Whitelistbtn.Name = "Whitelistbtn"
        Me.Whitelistbtn.Size = New System.Drawing.Size(97, 28)
        Me.Whitelistbtn.TabIndex = 4
        Me.Whitelistbtn.Text = "IP Whitelist"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Silver
        Me.Label33.Location = New System.Drawing.Point(263, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 42)
        Me.Label33.TabIndex = 5
        Me.Label33.Text = "▷"
        Me.Label33.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'Logspanel
        '
        Me.Logspanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Logspanel.Controls.Add(Me.Logsbtn)
        Me.Logspanel.Controls.Add(Me.Label8)
        Me.Logspanel.Controls.Add(Me.PictureBox5)
        Me.Logspanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Logspanel.Location = New System.Drawing.Point(2, 332)
        Me.Logspanel.Name = "Logspanel"
        Me.Logspanel.Size = New System.Drawing.Size(309, 65)
        Me.Logspanel.TabIndex = 12
        '
        'Logsbtn
        '
        Me.Logsbtn.AutoSize = True
        Me.Logsbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Logsbtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logsbtn.Location = New System.Drawing.Point(72, 19)
        Me.Logsbtn.Name = "Logsbtn"
        Me.Logsbtn.Size = New System.Drawing.Size(47, 28)
        Me.Logsbtn.TabIndex = 4
        Me.Logsbtn.Text = "Logs"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Silver
        Me.Label8.Location = New System.Drawing.Point(263, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 42)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "▷"
        Me.Label8.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Datenbankpanel
        '
        Me.Datenbankpanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Datenbankpanel.Controls.Add(Me.Datenbankbutton)
        Me.Datenbankpanel.Controls.Add(Me.Label10)
        Me.Datenbankpanel.Controls.Add(Me.PictureBox6)
        Me.Datenbankpanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Datenbankpanel.Location = New System.Drawing.Point(2, 267)
        Me.Datenbankpanel.Name = "Datenbankpanel"
        Me.Datenbankpanel.Size = New System.Drawing.Size(309, 65)
        Me.Datenbankpanel.TabIndex = 11
        '
        'Datenbankbutton
        '
        Me.Datenbankbutton.AutoSize = True
        Me.Datenbankbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Datenbankbutton.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datenbankbutton.Location = New System.Drawing.Point(72, 19)
        Me.Datenbankbutton.Name = "Datenbankbutton"
        Me.Datenbankbutton.Size = New System.Drawing.Size(92, 28)
        Me.Datenbankbutton.TabIndex = 4
        Me.Datenbankbutton.Text = "Datenbank"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Silver
        Me.Label10.Location = New System.Drawing.Point(263, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 42)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "▷"
        Me.Label10.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'Dateipanel
        '
        Me.Dateipanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Dateipanel.Controls.Add(Me.Filetbtn)
        Me.Dateipanel.Controls.Add(Me.Label4)
        Me.Dateipanel.Controls.Add(Me.PictureBox3)
        Me.Dateipanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dateipanel.Location = New System.Drawing.Point(2, 203)
        Me.Dateipanel.Name = "Dateipanel"
        Me.Dateipanel.Size = New System.Drawing.Size(309, 65)
        Me.Dateipanel.TabIndex = 10
        '
        'Filetbtn
        '
        Me.Filetbtn.AutoSize = True
        Me.Filetbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Filetbtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filetbtn.Location = New System.Drawing.Point(72, 19)
        Me.Filetbtn.Name = "Filetbtn"
        Me.Filetbtn.Size = New System.Drawing.Size(148, 28)
        Me.Filetbtn.TabIndex = 4
        Me.Filetbtn.Text = "Datei-Übertragung"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(263, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 42)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "▷"
        Me.Label4.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'Abfragepanel
        '
        Me.Abfragepanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Abfragepanel.Controls.Add(Me.Abfragebtn)
        Me.Abfragepanel.Controls.Add(Me.Label6)
        Me.Abfragepanel.Controls.Add(Me.PictureBox4)
        Me.Abfragepanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Abfragepanel.Location = New System.Drawing.Point(2, 138)
        Me.Abfragepanel.Name = "Abfragepanel"
        Me.Abfragepanel.Size = New System.Drawing.Size(309, 65)
        Me.Abfragepanel.TabIndex = 9
        '
        'Abfragebtn
        '
        Me.Abfragebtn.AutoSize = True
        Me.Abfragebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Abfragebtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abfragebtn.Location = New System.Drawing.Point(72, 19)
        Me.Abfragebtn.Name = "Abfragebtn"
        Me.Abfragebtn.Size = New System.Drawing.Size(133, 28)
        Me.Abfragebtn.TabIndex = 4
        Me.Abfragebtn.Text = "Abfrage-Konsole"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Silver
        Me.Label6.Location = New System.Drawing.Point(263, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 42)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "▷"
        Me.Label6.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Sourcepanel
        '
        Me.Sourcepanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Sourcepanel.Controls.Add(Me.Dateibtn)
        Me.Sourcepanel.Controls.Add(Me.Label2)
        Me.Sourcepanel.Controls.Add(Me.PictureBox2)
        Me.Sourcepanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sourcepanel.Location = New System.Drawing.Point(2, 73)
        Me.Sourcepanel.Name = "Sourcepanel"
        Me.Sourcepanel.Size = New System.Drawing.Size(309, 65)
        Me.Sourcepanel.TabIndex = 8
        '
        'Dateibtn
        '
        Me.Dateibtn.AutoSize = True
        Me.Dateibtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Dateibtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dateibtn.Location = New System.Drawing.Point(72, 16)
        Me.Dateibtn.Name = "Dateibtn"
        Me.Dateibtn.Size = New System.Drawing.Size(108, 28)
        Me.Dateibtn.TabIndex = 4
        Me.Dateibtn.Text = "Datei Source"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(263, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 42)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "▷"
        Me.Label2.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Verbindungspanel
        '
        Me.Verbindungspanel.BackColor = System.Drawing.Color.Gainsboro
        Me.Verbindungspanel.Controls.Add(Me.Verbindungbtn)
        Me.Verbindungspanel.Controls.Add(Me.Label36)
        Me.Verbindungspanel.Controls.Add(Me.PictureBox1)
        Me.Verbindungspanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Verbindungspanel.Location = New System.Drawing.Point(2, 8)
        Me.Verbindungspanel.Name = "Verbindungspanel"
        Me.Verbindungspanel.Size = New System.Drawing.Size(309, 65)
        Me.Verbindungspanel.TabIndex = 7
        '
        'Verbindungbtn
        '
        Me.Verbindungbtn.AutoSize = True
        Me.Verbindungbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Verbindungbtn.Font = New System.Drawing.Font("News Cycle", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Verbindungbtn.Location = New System.Drawing.Point(72, 19)
        Me.Verbindungbtn.Name = "Verbindungbtn"
        Me.Verbindungbtn.Size = New System.Drawing.Size(94, 28)
        Me.Verbindungbtn.TabIndex = 4
        Me.Verbindungbtn.Text = "Verbindung"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Silver
        Me.Label36.Location = New System.Drawing.Point(263, 13)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 42)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "▷"
        Me.Label36.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Verbindung)
        Me.TabControl1.Controls.Add(Me.Source)
        Me.TabControl1.Controls.Add(Me.AbfrageKonsole)
        Me.TabControl1.Controls.Add(Me.Datei_Übertragung)
        Me.TabControl1.Controls.Add(Me.Datenbank)
        Me.TabControl1.Controls.Add(Me.Logs)
        Me.TabControl1.Controls.Add(Me.Whitelist)
        Me.TabControl1.Controls.Add(Me.Blacklist)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Location = New System.Drawing.Point(305, 3)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(956, 612)
        Me.TabControl1.TabIndex = 1
        Me.InfoTip.SetToolTip(Me.TabControl1, "Klicke um Text vorzulesen")
        '
        'Verbindung
        '
        Me.Verbindung.Controls.Add(Me.PictureBox17)
        Me.Verbindung.Controls.Add(Me.Label103)
        Me.Verbindung.Controls.Add(Me.Network_IP)
        Me.Verbindung.Controls.Add(Me.Label105)
        Me.Verbindung.Controls.Add(Me.Label106)
        Me.Verbindung.Controls.Add(Me.Label107)
        Me.Verbindung.Controls.Add(Me.Label102)
        Me.Verbindung.Controls.Add(Me.Private_IP)
        Me.Verbindung.Controls.Add(Me.Label101)
        Me.Verbindung.Controls.Add(Me.Label100)
        Me.Verbindung.Controls.Add(Me.Label99)
        Me.Verbindung.Controls.Add(Me.Label48)
        Me.Verbindung.Controls.Add(Me.Label49)
        Me.Verbindung.Controls.Add(Me.Label46)
        Me.Verbindung.Controls.Add(Me.Label47)
        Me.Verbindung.Controls.Add(Me.Label45)
        Me.Verbindung.Controls.Add(Me.Label43)
        Me.Verbindung.Controls.Add(Me.CreateVServer_I)
        Me.Verbindung.Controls.Add(Me.Standart_IP_I)
        Me.Verbindung.Controls.Add(Me.Label13)
        Me.Verbindung.Controls.Add(Me.Label12)
        Me.Verbindung.Controls.Add(Me.Standart_Port_I)
        Me.Verbindung.Controls.Add(Me.Label11)
        Me.Verbindung.Controls.Add(Me.Label44)
        Me.Verbindung.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Verbindung.Location = New System.Drawing.Point(4, 22)
        Me.Verbindung.Name = "Verbindung"
        Me.Verbindung.Padding = New System.Windows.Forms.Padding(3)
        Me.Verbindung.Size = New System.Drawing.Size(948, 586)
        Me.Verbindung.TabIndex = 0
        Me.Verbindung.Text = "TabPage1"
        Me.InfoTip.SetToolTip(Me.Verbindung, "Klicke um Text vorzulesen")
        Me.Verbindung.UseVisualStyleBackColor = True
        '
        'PictureBox17
        '
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(180, 428)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 167
        Me.PictureBox17.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label103.Location = New System.Drawing.Point(25, 479)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(49, 13)
        Me.Label103.TabIndex = 166
        Me.Label103.Text = "Kopieren"
        '
        'Network_IP
        '
        Me.Network_IP.AutoSize = True
        Me.Network_IP.Cursor = System.Windows.Forms.Cursors.Default
        Me.Network_IP.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Network_IP.Location = New System.Drawing.Point(29, 450)
        Me.Network_IP.Name = "Network_IP"
        Me.Network_IP.Size = New System.Drawing.Size(22, 22)
        Me.Network_IP.TabIndex = 165
        Me.Network_IP.Text = "---"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(29, 423)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(135, 22)
        Me.Label105.TabIndex = 164
        Me.Label105.Text = "Netzwerk IP-Adresse:"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label106.Location = New System.Drawing.Point(351, 419)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(502, 65)
        Me.Label106.TabIndex = 163
        Me.Label106.Text = resources.GetString("Label106.Text")
        Me.InfoTip.SetToolTip(Me.Label106, "Klicke um Text vorzulesen")
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label107.Location = New System.Drawing.Point(15, 483)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(763, 13)
        Me.Label107.TabIndex = 162
        Me.Label107.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label102.Location = New System.Drawing.Point(25, 393)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(49, 13)
        Me.Label102.TabIndex = 161
        Me.Label102.Text = "Kopieren"
        '
        'Private_IP
        '
        Me.Private_IP.AutoSize = True
        Me.Private_IP.Cursor = System.Windows.Forms.Cursors.Default
        Me.Private_IP.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Private_IP.Location = New System.Drawing.Point(29, 364)
        Me.Private_IP.Name = "Private_IP"
        Me.Private_IP.Size = New System.Drawing.Size(22, 22)
        Me.Private_IP.TabIndex = 160
        Me.Private_IP.Text = "---"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label101.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(29, 337)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(118, 22)
        Me.Label101.TabIndex = 159
        Me.Label101.Text = "Lokale IP-Adresse:"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label100.Location = New System.Drawing.Point(351, 333)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(434, 65)
        Me.Label100.TabIndex = 158
        Me.Label100.Text = resources.GetString("Label100.Text")
        Me.InfoTip.SetToolTip(Me.Label100, "Klicke um Text vorzulesen")
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label99.Location = New System.Drawing.Point(15, 397)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(763, 13)
        Me.Label99.TabIndex = 157
        Me.Label99.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label48.Location = New System.Drawing.Point(351, 252)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(276, 65)
        Me.Label48.TabIndex = 155
        Me.Label48.Text = resources.GetString("Label48.Text")
        Me.InfoTip.SetToolTip(Me.Label48, "Klicke um Text vorzulesen")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label49.Location = New System.Drawing.Point(15, 311)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(763, 13)
        Me.Label49.TabIndex = 156
        Me.Label49.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label46.Location = New System.Drawing.Point(351, 184)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(229, 52)
        Me.Label46.TabIndex = 153
        Me.Label46.Text = "Sofern hier eine IP gesetzt ist," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " wird die TeamSpeak Instanz nu" &
    "r auf Anfragen," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " die über diese IP gesandt werden, antworten. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standardmäßig" &
    " hören die Server auf jede IP."
        Me.InfoTip.SetToolTip(Me.Label46, "Klicke um Text vorzulesen")
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label47.Location = New System.Drawing.Point(15, 233)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(763, 13)
        Me.Label47.TabIndex = 154
        Me.Label47.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label45.Location = New System.Drawing.Point(15, 85)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(763, 13)
        Me.Label45.TabIndex = 152
        Me.Label45.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label43.Location = New System.Drawing.Point(351, 108)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(283, 52)
        Me.Label43.TabIndex = 150
        Me.Label43.Text = "Unter diesem Port wird der erste virtuelle Server gestartet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wei" &
    "tere Server werden mit aufsteigenden Ports vergeben. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sofern die Einstellung nicht" &
    " gesetzt wird," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " wird als Standardport 9987 benutzt."
        Me.InfoTip.SetToolTip(Me.Label43, "Klicke um Text vorzulesen")
        '
        'CreateVServer_I
        '
        Me.CreateVServer_I.AutoSize = True
        Me.CreateVServer_I.Cursor = System.Windows.Forms.Cursors.Default
        Me.CreateVServer_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.CreateVServer_I.Location = New System.Drawing.Point(33, 266)
        Me.CreateVServer_I.Name = "CreateVServer_I"
        Me.CreateVServer_I.Size = New System.Drawing.Size(212, 22)
        Me.CreateVServer_I.TabIndex = 149
        Me.CreateVServer_I.Text = "Erstelle Virtuellen Server"
        Me.CreateVServer_I.UseVisualStyleBackColor = True
        '
        'Standart_IP_I
        '
        Me.Standart_IP_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Standart_IP_I.Location = New System.Drawing.Point(33, 202)
        Me.Standart_IP_I.Name = "Standart_IP_I"
        Me.Standart_IP_I.Size = New System.Drawing.Size(271, 22)
        Me.Standart_IP_I.TabIndex = 137
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(36, 177)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 22)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "IP Host Adress:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(33, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(141, 40)
        Me.Label12.TabIndex = 135
        Me.Label12.Text = "Verbindung:"
        '
        'Standart_Port_I
        '
        Me.Standart_Port_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Standart_Port_I.Location = New System.Drawing.Point(33, 126)
        Me.Standart_Port_I.Name = "Standart_Port_I"
        Me.Standart_Port_I.Size = New System.Drawing.Size(271, 22)
        Me.Standart_Port_I.TabIndex = 134
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(29, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 22)
        Me.Label11.TabIndex = 133
        Me.Label11.Text = "Standart Port:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label44.Location = New System.Drawing.Point(15, 157)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(763, 13)
        Me.Label44.TabIndex = 151
        Me.Label44.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Source
        '
        Me.Source.Controls.Add(Me.Label52)
        Me.Source.Controls.Add(Me.Label53)
        Me.Source.Controls.Add(Me.Label54)
        Me.Source.Controls.Add(Me.Label55)
        Me.Source.Controls.Add(Me.Label56)
        Me.Source.Controls.Add(Me.maschine_ID_i)
        Me.Source.Controls.Add(Me.Label40)
        Me.Source.Controls.Add(Me.Label15)
        Me.Source.Controls.Add(Me.Standart_LizensPfad_I)
        Me.Source.Controls.Add(Me.Label16)
        Me.Source.Location = New System.Drawing.Point(4, 22)
        Me.Source.Name = "Source"
        Me.Source.Padding = New System.Windows.Forms.Padding(3)
        Me.Source.Size = New System.Drawing.Size(948, 586)
        Me.Source.TabIndex = 1
        Me.Source.Text = "TabPage2"
        Me.Source.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label52.Location = New System.Drawing.Point(353, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(366, 65)
        Me.Label52.TabIndex = 160
        Me.Label52.Text = resources.GetString("Label52.Text")
        Me.InfoTip.SetToolTip(Me.Label52, "Klicke um Text vorzulesen")
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label53.Location = New System.Drawing.Point(17, 248)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(763, 13)
        Me.Label53.TabIndex = 161
        Me.Label53.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label54.Location = New System.Drawing.Point(17, 86)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(763, 13)
        Me.Label54.TabIndex = 159
        Me.Label54.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label55.Location = New System.Drawing.Point(353, 109)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(282, 39)
        Me.Label55.TabIndex = 157
        Me.Label55.Text = "Der physische Pfad, in dem sich Ihre Lizenzdatei befindet. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standard: Die Lizenzdatei be" &
    "findet sich im " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Installationsverzeichnis Ihres Servers."
        Me.InfoTip.SetToolTip(Me.Label55, "Klicke um Text vorzulesen")
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label56.Location = New System.Drawing.Point(17, 158)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(763, 13)
        Me.Label56.TabIndex = 158
        Me.Label56.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'maschine_ID_i
        '
        Me.maschine_ID_i.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.maschine_ID_i.Location = New System.Drawing.Point(32, 199)
        Me.maschine_ID_i.Name = "maschine_ID_i"
        Me.maschine_ID_i.Size = New System.Drawing.Size(271, 22)
        Me.maschine_ID_i.TabIndex = 142
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(35, 175)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 22)
        Me.Label40.TabIndex = 141
        Me.Label40.Text = "Maschine ID:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(29, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(156, 40)
        Me.Label15.TabIndex = 140
        Me.Label15.Text = "Datei Source:"
        '
        'Standart_LizensPfad_I
        '
        Me.Standart_LizensPfad_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Standart_LizensPfad_I.Location = New System.Drawing.Point(32, 125)
        Me.Standart_LizensPfad_I.Name = "Standart_LizensPfad_I"
        Me.Standart_LizensPfad_I.Size = New System.Drawing.Size(271, 22)
        Me.Standart_LizensPfad_I.TabIndex = 139
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(35, 101)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 22)
        Me.Label16.TabIndex = 138
        Me.Label16.Text = "Lizens Pfad"
        '
        'AbfrageKonsole
        '
        Me.AbfrageKonsole.Controls.Add(Me.Label50)
        Me.AbfrageKonsole.Controls.Add(Me.Label51)
        Me.AbfrageKonsole.Controls.Add(Me.Label57)
        Me.AbfrageKonsole.Controls.Add(Me.Label58)
        Me.AbfrageKonsole.Controls.Add(Me.Label59)
        Me.AbfrageKonsole.Controls.Add(Me.Label60)
        Me.AbfrageKonsole.Controls.Add(Me.Label61)
        Me.AbfrageKonsole.Controls.Add(Me.Skipbf_I)
        Me.AbfrageKonsole.Controls.Add(Me.Query_port_i)
        Me.AbfrageKonsole.Controls.Add(Me.Label14)
        Me.AbfrageKonsole.Controls.Add(Me.Label17)
        Me.AbfrageKonsole.Controls.Add(Me.query_IP_I)
        Me.AbfrageKonsole.Controls.Add(Me.Label18)
        Me.AbfrageKonsole.Location = New System.Drawing.Point(4, 22)
        Me.AbfrageKonsole.Name = "AbfrageKonsole"
        Me.AbfrageKonsole.Size = New System.Drawing.Size(948, 586)
        Me.AbfrageKonsole.TabIndex = 2
        Me.AbfrageKonsole.Text = "TabPage1"
        Me.AbfrageKonsole.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label50.Location = New System.Drawing.Point(354, 253)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(253, 39)
        Me.Label50.TabIndex = 162
        Me.Label50.Text = "Wenn die Option aktiviert ist, überspringt der Server " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "den Bruteforce-Schutz für Whi" &
    "telist-IP-Adressen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "für die ServerQuery-Schnittstelle"
        Me.InfoTip.SetToolTip(Me.Label50, "Klicke um Text vorzulesen")
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label51.Location = New System.Drawing.Point(19, 292)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(763, 13)
        Me.Label51.TabIndex = 163
        Me.Label51.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label57.Location = New System.Drawing.Point(354, 185)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(368, 39)
        Me.Label57.TabIndex = 160
        Me.Label57.Text = "Dieser TCP Port ist für die Anfragen über ServerQuery zuständig. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Falls dieser Par" &
    "ameter gesetzt wird, muss ebenfalls query_ip gesetzt werden. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standardmäßig wird Port " &
    "10011 genutzt."
        Me.InfoTip.SetToolTip(Me.Label57, "Klicke um Text vorzulesen")
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label58.Location = New System.Drawing.Point(18, 234)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(763, 13)
        Me.Label58.TabIndex = 161
        Me.Label58.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label59.Location = New System.Drawing.Point(18, 86)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(763, 13)
        Me.Label59.TabIndex = 159
        Me.Label59.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label60.Location = New System.Drawing.Point(354, 109)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(340, 39)
        Me.Label60.TabIndex = 157
        Me.Label60.Text = "Unter dieser IP hört die Instanz auf eingehende ServerQuery Befehle." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Falls dieser" &
    " Parameter gesetzt wird, ist ebenfalls query_port zu setzen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standardmäßig auf al" &
    "len IP gehört."
        Me.InfoTip.SetToolTip(Me.Label60, "Klicke um Text vorzulesen")
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label61.Location = New System.Drawing.Point(18, 158)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(763, 13)
        Me.Label61.TabIndex = 158
        Me.Label61.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Skipbf_I
        '
        Me.Skipbf_I.AutoSize = True
        Me.Skipbf_I.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Skipbf_I.Location = New System.Drawing.Point(32, 258)
        Me.Skipbf_I.Name = "Skipbf_I"
        Me.Skipbf_I.Size = New System.Drawing.Size(204, 26)
        Me.Skipbf_I.TabIndex = 149
        Me.Skipbf_I.Text = "Überspringe BruteForcecheck"
        Me.Skipbf_I.UseVisualStyleBackColor = True
        '
        'Query_port_i
        '
        Me.Query_port_i.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Query_port_i.Location = New System.Drawing.Point(32, 199)
        Me.Query_port_i.Name = "Query_port_i"
        Me.Query_port_i.Size = New System.Drawing.Size(271, 22)
        Me.Query_port_i.TabIndex = 142
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(35, 175)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 22)
        Me.Label14.TabIndex = 141
        Me.Label14.Text = "Port:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(29, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(354, 40)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "Abfrage Konsole (Server Query):"
        '
        'query_IP_I
        '
        Me.query_IP_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.query_IP_I.Location = New System.Drawing.Point(32, 126)
        Me.query_IP_I.Name = "query_IP_I"
        Me.query_IP_I.Size = New System.Drawing.Size(271, 22)
        Me.query_IP_I.TabIndex = 139
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(35, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 22)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "IP Adresse:"
        '
        'Datei_Übertragung
        '
        Me.Datei_Übertragung.Controls.Add(Me.Label64)
        Me.Datei_Übertragung.Controls.Add(Me.Label65)
        Me.Datei_Übertragung.Controls.Add(Me.Label66)
        Me.Datei_Übertragung.Controls.Add(Me.Label67)
        Me.Datei_Übertragung.Controls.Add(Me.Label68)
        Me.Datei_Übertragung.Controls.Add(Me.Label21)
        Me.Datei_Übertragung.Controls.Add(Me.Datei_Ip_I)
        Me.Datei_Übertragung.Controls.Add(Me.Label19)
        Me.Datei_Übertragung.Controls.Add(Me.Label20)
        Me.Datei_Übertragung.Controls.Add(Me.Filet_port_I)
        Me.Datei_Übertragung.Location = New System.Drawing.Point(4, 22)
        Me.Datei_Übertragung.Name = "Datei_Übertragung"
        Me.Datei_Übertragung.Size = New System.Drawing.Size(948, 586)
        Me.Datei_Übertragung.TabIndex = 3
        Me.Datei_Übertragung.Text = "TabPage1"
        Me.Datei_Übertragung.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label64.Location = New System.Drawing.Point(354, 186)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(439, 39)
        Me.Label64.TabIndex = 167
        Me.Label64.Text = resources.GetString("Label64.Text")
        Me.InfoTip.SetToolTip(Me.Label64, "Klicke um Text vorzulesen")
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label65.Location = New System.Drawing.Point(18, 235)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(763, 13)
        Me.Label65.TabIndex = 168
        Me.Label65.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label66.Location = New System.Drawing.Point(18, 87)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(763, 13)
        Me.Label66.TabIndex = 166
        Me.Label66.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label67.Location = New System.Drawing.Point(354, 110)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(391, 39)
        Me.Label67.TabIndex = 164
        Me.Label67.Text = "Ein TCP Port, der für den Datentransfer genutzt wird." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Falls dieser Parameter gesetzt wird," &
    " ist ebenfalls Datei-Übertragung_ip zu setzen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standardmäßig wird der Port 30033 gen" &
    "utzt."
        Me.InfoTip.SetToolTip(Me.Label67, "Klicke um Text vorzulesen")
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label68.Location = New System.Drawing.Point(18, 159)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(763, 13)
        Me.Label68.TabIndex = 165
        Me.Label68.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(35, 105)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(141, 22)
        Me.Label21.TabIndex = 142
        Me.Label21.Text = "Dateiübertragung port:"
        '
        'Datei_Ip_I
        '
        Me.Datei_Ip_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Datei_Ip_I.Location = New System.Drawing.Point(32, 204)
        Me.Datei_Ip_I.Name = "Datei_Ip_I"
        Me.Datei_Ip_I.Size = New System.Drawing.Size(271, 22)
        Me.Datei_Ip_I.TabIndex = 141
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(35, 179)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(180, 22)
        Me.Label19.TabIndex = 140
        Me.Label19.Text = "Dateiübertragung IP-Adresse:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(32, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(209, 40)
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "Datei-Übertragung"
        '
        'Filet_port_I
        '
        Me.Filet_port_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Filet_port_I.Location = New System.Drawing.Point(32, 131)
        Me.Filet_port_I.Name = "Filet_port_I"
        Me.Filet_port_I.Size = New System.Drawing.Size(271, 22)
        Me.Filet_port_I.TabIndex = 138
        '
        'Datenbank
        '
        Me.Datenbank.Controls.Add(Me.Panel1)
        Me.Datenbank.Location = New System.Drawing.Point(4, 22)
        Me.Datenbank.Name = "Datenbank"
        Me.Datenbank.Size = New System.Drawing.Size(948, 586)
        Me.Datenbank.TabIndex = 4
        Me.Datenbank.Text = "TabPage1"
        Me.Datenbank.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Dbconnections_I)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Delete_DB_I)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Db_logclientstage_I)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Db_logstage_I)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Db_SQL_Createpath_I)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.DB_SQL_Path_I)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Db_Plugin_Parameter_I)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.DB_Plugin_I)
        Me.Panel1.Location = New System.Drawing.Point(13, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(821, 513)
        Me.Panel1.TabIndex = 180
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label84.Location = New System.Drawing.Point(343, 605)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(279, 78)
        Me.Label84.TabIndex = 186
        Me.Label84.Text = resources.GetString("Label84.Text")
        Me.InfoTip.SetToolTip(Me.Label84, "Klicke um Text vorzulesen")
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label83.Location = New System.Drawing.Point(13, 687)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(763, 13)
        Me.Label83.TabIndex = 185
        Me.Label83.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(37, 523)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(151, 22)
        Me.Label82.TabIndex = 184
        Me.Label82.Text = "Datenbank Connections:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label78.Location = New System.Drawing.Point(343, 531)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(371, 52)
        Me.Label78.TabIndex = 182
        Me.Label78.Text = resources.GetString("Label78.Text")
        Me.InfoTip.SetToolTip(Me.Label78, "Klicke um Text vorzulesen")
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label79.Location = New System.Drawing.Point(7, 580)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(763, 13)
        Me.Label79.TabIndex = 183
        Me.Label79.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label80.Location = New System.Drawing.Point(343, 455)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(394, 52)
        Me.Label80.TabIndex = 180
        Me.Label80.Text = resources.GetString("Label80.Text")
        Me.InfoTip.SetToolTip(Me.Label80, "Klicke um Text vorzulesen")
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label81.Location = New System.Drawing.Point(7, 504)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(763, 13)
        Me.Label81.TabIndex = 181
        Me.Label81.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label77.Location = New System.Drawing.Point(342, 235)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(387, 26)
        Me.Label77.TabIndex = 179
        Me.Label77.Text = "Der physische Pfad, in dem sich die SQL-Skriptdateien befinden." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Standard: Der Serv" &
    "er sucht im Unterverzeichnis ""sql /"" nach SQL-Skriptdateien."
        Me.InfoTip.SetToolTip(Me.Label77, "Klicke um Text vorzulesen")
        '
        'Dbconnections_I
        '
        Me.Dbconnections_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dbconnections_I.Location = New System.Drawing.Point(23, 551)
        Me.Dbconnections_I.Name = "Dbconnections_I"
        Me.Dbconnections_I.Size = New System.Drawing.Size(271, 22)
        Me.Dbconnections_I.TabIndex = 158
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label72.Location = New System.Drawing.Point(342, 379)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(381, 52)
        Me.Label72.TabIndex = 177
        Me.Label72.Text = resources.GetString("Label72.Text")
        Me.InfoTip.SetToolTip(Me.Label72, "Klicke um Text vorzulesen")
        '
        'Delete_DB_I
        '
        Me.Delete_DB_I.AutoSize = True
        Me.Delete_DB_I.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_DB_I.Location = New System.Drawing.Point(20, 608)
        Me.Delete_DB_I.Name = "Delete_DB_I"
        Me.Delete_DB_I.Size = New System.Drawing.Size(137, 26)
        Me.Delete_DB_I.TabIndex = 156
        Me.Delete_DB_I.Text = "Lösche Datenbank"
        Me.Delete_DB_I.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label73.Location = New System.Drawing.Point(6, 428)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(763, 13)
        Me.Label73.TabIndex = 178
        Me.Label73.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label74.Location = New System.Drawing.Point(6, 280)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(763, 13)
        Me.Label74.TabIndex = 176
        Me.Label74.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label75.Location = New System.Drawing.Point(342, 303)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(427, 52)
        Me.Label75.TabIndex = 174
        Me.Label75.Text = resources.GetString("Label75.Text")
        Me.InfoTip.SetToolTip(Me.Label75, "Klicke um Text vorzulesen")
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label76.Location = New System.Drawing.Point(6, 352)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(763, 13)
        Me.Label76.TabIndex = 175
        Me.Label76.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label62.Location = New System.Drawing.Point(342, 154)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(428, 52)
        Me.Label62.TabIndex = 172
        Me.Label62.Text = resources.GetString("Label62.Text")
        Me.InfoTip.SetToolTip(Me.Label62, "Klicke um Text vorzulesen")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label63.Location = New System.Drawing.Point(6, 205)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(763, 13)
        Me.Label63.TabIndex = 173
        Me.Label63.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label69.Location = New System.Drawing.Point(6, 51)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(763, 13)
        Me.Label69.TabIndex = 171
        Me.Label69.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label70.Location = New System.Drawing.Point(342, 70)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(457, 65)
        Me.Label70.TabIndex = 169
        Me.Label70.Text = resources.GetString("Label70.Text")
        Me.InfoTip.SetToolTip(Me.Label70, "Klicke um Text vorzulesen")
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label71.Location = New System.Drawing.Point(6, 129)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(763, 13)
        Me.Label71.TabIndex = 170
        Me.Label71.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Db_logclientstage_I
        '
        Me.Db_logclientstage_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Db_logclientstage_I.Location = New System.Drawing.Point(23, 473)
        Me.Db_logclientstage_I.Name = "Db_logclientstage_I"
        Me.Db_logclientstage_I.Size = New System.Drawing.Size(271, 22)
        Me.Db_logclientstage_I.TabIndex = 155
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(26, 448)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(209, 22)
        Me.Label41.TabIndex = 154
        Me.Label41.Text = "Datenbank Clients Tage Aufheben:"
        '
        'Db_logstage_I
        '
        Me.Db_logstage_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Db_logstage_I.Location = New System.Drawing.Point(23, 396)
        Me.Db_logstage_I.Name = "Db_logstage_I"
        Me.Db_logstage_I.Size = New System.Drawing.Size(271, 22)
        Me.Db_logstage_I.TabIndex = 153
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(26, 371)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(197, 22)
        Me.Label27.TabIndex = 152
        Me.Label27.Text = "Datenbank Logs Tage Aufheben:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(23, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(133, 22)
        Me.Label25.TabIndex = 151
        Me.Label25.Text = "Datenbank SQL Pfad:"
        '
        'Db_SQL_Createpath_I
        '
        Me.Db_SQL_Createpath_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Db_SQL_Createpath_I.Location = New System.Drawing.Point(23, 321)
        Me.Db_SQL_Createpath_I.Name = "Db_SQL_Createpath_I"
        Me.Db_SQL_Createpath_I.Size = New System.Drawing.Size(271, 22)
        Me.Db_SQL_Createpath_I.TabIndex = 150
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(26, 296)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(177, 22)
        Me.Label26.TabIndex = 149
        Me.Label26.Text = "Datenbank SQL Erstellepath:"
        '
        'DB_SQL_Path_I
        '
        Me.DB_SQL_Path_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB_SQL_Path_I.Location = New System.Drawing.Point(20, 250)
        Me.DB_SQL_Path_I.Name = "DB_SQL_Path_I"
        Me.DB_SQL_Path_I.Size = New System.Drawing.Size(271, 22)
        Me.DB_SQL_Path_I.TabIndex = 148
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(23, 69)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 22)
        Me.Label22.TabIndex = 147
        Me.Label22.Text = "Datenbank Plugin:"
        '
        'Db_Plugin_Parameter_I
        '
        Me.Db_Plugin_Parameter_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Db_Plugin_Parameter_I.Location = New System.Drawing.Point(20, 172)
        Me.Db_Plugin_Parameter_I.Name = "Db_Plugin_Parameter_I"
        Me.Db_Plugin_Parameter_I.Size = New System.Drawing.Size(271, 22)
        Me.Db_Plugin_Parameter_I.TabIndex = 146
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(23, 147)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(180, 22)
        Me.Label23.TabIndex = 145
        Me.Label23.Text = "Datenbank Plugin-Parameter:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(20, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(133, 40)
        Me.Label24.TabIndex = 144
        Me.Label24.Text = "Datenbank:"
        '
        'DB_Plugin_I
        '
        Me.DB_Plugin_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB_Plugin_I.Location = New System.Drawing.Point(20, 95)
        Me.DB_Plugin_I.Name = "DB_Plugin_I"
        Me.DB_Plugin_I.Size = New System.Drawing.Size(271, 22)
        Me.DB_Plugin_I.TabIndex = 143
        '
        'Logs
        '
        Me.Logs.Controls.Add(Me.Label90)
        Me.Logs.Controls.Add(Me.Label91)
        Me.Logs.Controls.Add(Me.Label85)
        Me.Logs.Controls.Add(Me.Label86)
        Me.Logs.Controls.Add(Me.Label87)
        Me.Logs.Controls.Add(Me.Label88)
        Me.Logs.Controls.Add(Me.Label89)
        Me.Logs.Controls.Add(Me.Appendlog_I)
        Me.Logs.Controls.Add(Me.Log_OnOff_I)
        Me.Logs.Controls.Add(Me.Label28)
        Me.Logs.Controls.Add(Me.Label30)
        Me.Logs.Controls.Add(Me.Logs_Savepath_I)
        Me.Logs.Location = New System.Drawing.Point(4, 22)
        Me.Logs.Name = "Logs"
        Me.Logs.Size = New System.Drawing.Size(948, 586)
        Me.Logs.TabIndex = 5
        Me.Logs.Text = "TabPage1"
        Me.Logs.UseVisualStyleBackColor = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label90.Location = New System.Drawing.Point(21, 328)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(763, 13)
        Me.Label90.TabIndex = 176
        Me.Label90.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label91.Location = New System.Drawing.Point(355, 274)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(430, 52)
        Me.Label91.TabIndex = 174
        Me.Label91.Text = resources.GetString("Label91.Text")
        Me.InfoTip.SetToolTip(Me.Label91, "Klicke um Text vorzulesen")
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label85.Location = New System.Drawing.Point(355, 183)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(284, 65)
        Me.Label85.TabIndex = 172
        Me.Label85.Text = resources.GetString("Label85.Text")
        Me.InfoTip.SetToolTip(Me.Label85, "Klicke um Text vorzulesen")
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label86.Location = New System.Drawing.Point(19, 248)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(763, 13)
        Me.Label86.TabIndex = 173
        Me.Label86.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label87.Location = New System.Drawing.Point(19, 84)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(763, 13)
        Me.Label87.TabIndex = 171
        Me.Label87.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label88.Location = New System.Drawing.Point(355, 107)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(378, 39)
        Me.Label88.TabIndex = 169
        Me.Label88.Text = "Der Pfad auf dem Host, in dem die Instanz die Logs der Server speichern wird. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Stan" &
    "dardmäßig speichert der Server die Logs innerhalb " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "des Installationsverzeichnis im U" &
    "nterordner ./logs/."
        Me.InfoTip.SetToolTip(Me.Label88, "Klicke um Text vorzulesen")
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label89.Location = New System.Drawing.Point(19, 156)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(763, 13)
        Me.Label89.TabIndex = 170
        Me.Label89.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Appendlog_I
        '
        Me.Appendlog_I.AutoSize = True
        Me.Appendlog_I.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appendlog_I.Location = New System.Drawing.Point(32, 275)
        Me.Appendlog_I.Name = "Appendlog_I"
        Me.Appendlog_I.Size = New System.Drawing.Size(173, 26)
        Me.Appendlog_I.TabIndex = 149
        Me.Appendlog_I.Text = "Erstelle nur einen Logfile"
        Me.Appendlog_I.UseVisualStyleBackColor = True
        '
        'Log_OnOff_I
        '
        Me.Log_OnOff_I.AutoSize = True
        Me.Log_OnOff_I.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Log_OnOff_I.Location = New System.Drawing.Point(32, 180)
        Me.Log_OnOff_I.Name = "Log_OnOff_I"
        Me.Log_OnOff_I.Size = New System.Drawing.Size(149, 26)
        Me.Log_OnOff_I.TabIndex = 148
        Me.Log_OnOff_I.Text = "Log Konsolenbefehle"
        Me.Log_OnOff_I.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(35, 103)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(123, 22)
        Me.Label28.TabIndex = 147
        Me.Label28.Text = "Logs Speicherpfad:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(32, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 40)
        Me.Label30.TabIndex = 144
        Me.Label30.Text = "Logs"
        '
        'Logs_Savepath_I
        '
        Me.Logs_Savepath_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logs_Savepath_I.Location = New System.Drawing.Point(32, 129)
        Me.Logs_Savepath_I.Name = "Logs_Savepath_I"
        Me.Logs_Savepath_I.Size = New System.Drawing.Size(271, 22)
        Me.Logs_Savepath_I.TabIndex = 143
        '
        'Whitelist
        '
        Me.Whitelist.Controls.Add(Me.Label92)
        Me.Whitelist.Controls.Add(Me.Label93)
        Me.Whitelist.Controls.Add(Me.Save_Whitelist)
        Me.Whitelist.Controls.Add(Me.Allowed_IP_I)
        Me.Whitelist.Controls.Add(Me.Label35)
        Me.Whitelist.Controls.Add(Me.Label37)
        Me.Whitelist.Location = New System.Drawing.Point(4, 22)
        Me.Whitelist.Name = "Whitelist"
        Me.Whitelist.Size = New System.Drawing.Size(948, 586)
        Me.Whitelist.TabIndex = 6
        Me.Whitelist.Text = "TabPage1"
        Me.Whitelist.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label92.Location = New System.Drawing.Point(17, 83)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(763, 13)
        Me.Label92.TabIndex = 173
        Me.Label92.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label93.Location = New System.Drawing.Point(474, 107)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(348, 39)
        Me.Label93.TabIndex = 172
        Me.Label93.Text = "Alle in dieser Liste aufgeführten Hosts dürfen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "eine Verbindung zur ServerQuery" &
    "-Schnittstelle herstellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alle IP-Adresse (eine pro Zeile) werden von der F" &
    "lood Protection ignoriert"
        Me.InfoTip.SetToolTip(Me.Label93, "Klicke um Text vorzulesen")
        '
        'Save_Whitelist
        '
        Me.Save_Whitelist.Location = New System.Drawing.Point(110, 291)
        Me.Save_Whitelist.Name = "Save_Whitelist"
        Me.Save_Whitelist.Size = New System.Drawing.Size(75, 23)
        Me.Save_Whitelist.TabIndex = 153
        Me.Save_Whitelist.Text = "Speichern"
        Me.Save_Whitelist.UseVisualStyleBackColor = True
        '
        'Allowed_IP_I
        '
        Me.Allowed_IP_I.BackColor = System.Drawing.Color.White
        Me.Allowed_IP_I.Location = New System.Drawing.Point(30, 128)
        Me.Allowed_IP_I.Multiline = True
        Me.Allowed_IP_I.Name = "Allowed_IP_I"
        Me.Allowed_IP_I.Size = New System.Drawing.Size(155, 157)
        Me.Allowed_IP_I.TabIndex = 152
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(34, 100)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 22)
        Me.Label35.TabIndex = 151
        Me.Label35.Text = "Freigegebene IP's:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(31, 45)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(109, 40)
        Me.Label37.TabIndex = 150
        Me.Label37.Text = "Whitelist"
        '
        'Blacklist
        '
        Me.Blacklist.Controls.Add(Me.Label94)
        Me.Blacklist.Controls.Add(Me.Label95)
        Me.Blacklist.Controls.Add(Me.Button2)
        Me.Blacklist.Controls.Add(Me.Unallowed_ips_I)
        Me.Blacklist.Controls.Add(Me.Label38)
        Me.Blacklist.Controls.Add(Me.Label39)
        Me.Blacklist.Location = New System.Drawing.Point(4, 22)
        Me.Blacklist.Name = "Blacklist"
        Me.Blacklist.Size = New System.Drawing.Size(948, 586)
        Me.Blacklist.TabIndex = 7
        Me.Blacklist.Text = "TabPage1"
        Me.Blacklist.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label94.Location = New System.Drawing.Point(18, 84)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(763, 13)
        Me.Label94.TabIndex = 175
        Me.Label94.Text = "______________________________________________________________________________________________________________________________" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label95.Location = New System.Drawing.Point(475, 108)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(277, 26)
        Me.Label95.TabIndex = 174
        Me.Label95.Text = "Alle in dieser Liste aufgeführten Hosts dürfen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "keine Verbindung zur ServerQu" &
    "ery-Schnittstelle herstellen"
        Me.InfoTip.SetToolTip(Me.Label95, "Klicke um Text vorzulesen")
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(110, 291)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 157
        Me.Button2.Text = "Speichern"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Unallowed_ips_I
        '
        Me.Unallowed_ips_I.BackColor = System.Drawing.Color.White
        Me.Unallowed_ips_I.Location = New System.Drawing.Point(30, 128)
        Me.Unallowed_ips_I.Multiline = True
        Me.Unallowed_ips_I.Name = "Unallowed_ips_I"
        Me.Unallowed_ips_I.Size = New System.Drawing.Size(155, 157)
        Me.Unallowed_ips_I.TabIndex = 156
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(34, 100)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(96, 22)
        Me.Label38.TabIndex = 155
        Me.Label38.Text = "Gesperrte IP's:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(31, 45)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(111, 40)
        Me.Label39.TabIndex = 154
        Me.Label39.Text = "Blacklist:"
        '
        'Konsole
        '
        Me.Konsole.Controls.Add(Me.Panel11)
        Me.Konsole.Controls.Add(Me.Panel10)
        Me.Konsole.Controls.Add(Me.KonsoleBox)
        Me.Konsole.Location = New System.Drawing.Point(4, 22)
        Me.Konsole.Name = "Konsole"
        Me.Konsole.Size = New System.Drawing.Size(1277, 652)
        Me.Konsole.TabIndex = 2
        Me.Konsole.Text = "TabPage1"
        Me.Konsole.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.Controls.Add(Me.Button1)
        Me.Panel11.Controls.Add(Me.Font_Log_Konsole)
        Me.Panel11.Controls.Add(Me.Farbig_Log_Konsole)
        Me.Panel11.Controls.Add(Me.Label5)
        Me.Panel11.Location = New System.Drawing.Point(1030, 104)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(224, 525)
        Me.Panel11.TabIndex = 153
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(14, 98)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(186, 29)
        Me.Button1.TabIndex = 152
        Me.Button1.Text = "Log Speichern"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Font_Log_Konsole
        '
        Me.Font_Log_Konsole.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Font_Log_Konsole.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Font_Log_Konsole.FlatAppearance.BorderSize = 0
        Me.Font_Log_Konsole.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Font_Log_Konsole.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Font_Log_Konsole.ForeColor = System.Drawing.Color.White
        Me.Font_Log_Konsole.Location = New System.Drawing.Point(14, 53)
        Me.Font_Log_Konsole.Name = "Font_Log_Konsole"
        Me.Font_Log_Konsole.Size = New System.Drawing.Size(186, 29)
        Me.Font_Log_Konsole.TabIndex = 151
        Me.Font_Log_Konsole.Text = "Schriftart+Größe anpassen"
        Me.Font_Log_Konsole.UseVisualStyleBackColor = False
        '
        'Farbig_Log_Konsole
        '
        Me.Farbig_Log_Konsole.AutoSize = True
        Me.Farbig_Log_Konsole.Checked = True
        Me.Farbig_Log_Konsole.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Farbig_Log_Konsole.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Farbig_Log_Konsole.Location = New System.Drawing.Point(14, 147)
        Me.Farbig_Log_Konsole.Name = "Farbig_Log_Konsole"
        Me.Farbig_Log_Konsole.Size = New System.Drawing.Size(117, 26)
        Me.Farbig_Log_Konsole.TabIndex = 150
        Me.Farbig_Log_Konsole.Text = "Log mit Farben"
        Me.Farbig_Log_Konsole.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 22)
        Me.Label5.TabIndex = 149
        Me.Label5.Text = "Optionen:"
        '
        'Panel10
        '
        Me.Panel10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel10.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel10.Controls.Add(Me.Label1)
        Me.Panel10.Location = New System.Drawing.Point(10, 37)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1245, 52)
        Me.Panel10.TabIndex = 146
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(272, 40)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "TS3-Server Log-Konsole"
        '
        'KonsoleBox
        '
        Me.KonsoleBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KonsoleBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KonsoleBox.Location = New System.Drawing.Point(10, 101)
        Me.KonsoleBox.Name = "KonsoleBox"
        Me.KonsoleBox.ReadOnly = True
        Me.KonsoleBox.Size = New System.Drawing.Size(1005, 504)
        Me.KonsoleBox.TabIndex = 0
        Me.KonsoleBox.Text = ""
        '
        'QueryKonsole
        '
        Me.QueryKonsole.Controls.Add(Me.TabControl2)
        Me.QueryKonsole.Location = New System.Drawing.Point(4, 22)
        Me.QueryKonsole.Name = "QueryKonsole"
        Me.QueryKonsole.Size = New System.Drawing.Size(1277, 652)
        Me.QueryKonsole.TabIndex = 3
        Me.QueryKonsole.Text = "QueryKonsole"
        Me.QueryKonsole.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Controls.Add(Me.Login)
        Me.TabControl2.Controls.Add(Me.Query_Konsole)
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Location = New System.Drawing.Point(6, 5)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1252, 640)
        Me.TabControl2.TabIndex = 0
        '
        'Login
        '
        Me.Login.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Login.Controls.Add(Me.Panel3)
        Me.Login.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Login.Location = New System.Drawing.Point(4, 22)
        Me.Login.Name = "Login"
        Me.Login.Padding = New System.Windows.Forms.Padding(3)
        Me.Login.Size = New System.Drawing.Size(1244, 614)
        Me.Login.TabIndex = 0
        Me.Login.Text = "Login"
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Login_Login)
        Me.Panel3.Controls.Add(Me.Login_savedata)
        Me.Panel3.Controls.Add(Me.Login_Forgetpasswort)
        Me.Panel3.Controls.Add(Me.Panel8)
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.PictureBox10)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Location = New System.Drawing.Point(401, 167)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(472, 339)
        Me.Panel3.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(177, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 40)
        Me.Label3.TabIndex = 158
        Me.Label3.Text = "Query_Konsole"
        '
        'Login_Login
        '
        Me.Login_Login.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Login_Login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Login_Login.FlatAppearance.BorderSize = 0
        Me.Login_Login.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Login_Login.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Login_Login.ForeColor = System.Drawing.SystemColors.Control
        Me.Login_Login.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Login_Login.Location = New System.Drawing.Point(284, 262)
        Me.Login_Login.Name = "Login_Login"
        Me.Login_Login.Size = New System.Drawing.Size(131, 39)
        Me.Login_Login.TabIndex = 157
        Me.Login_Login.Text = "Login"
        Me.Login_Login.UseVisualStyleBackColor = False
        '
        'Login_savedata
        '
        Me.Login_savedata.AutoSize = True
        Me.Login_savedata.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Login_savedata.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Login_savedata.Location = New System.Drawing.Point(70, 266)
        Me.Login_savedata.Name = "Login_savedata"
        Me.Login_savedata.Size = New System.Drawing.Size(148, 21)
        Me.Login_savedata.TabIndex = 156
        Me.Login_savedata.Text = "Speichere Daten"
        Me.InfoTip.SetToolTip(Me.Login_savedata, "Speichert die Login-Daten")
        Me.Login_savedata.UseVisualStyleBackColor = True
        '
        'Login_Forgetpasswort
        '
        Me.Login_Forgetpasswort.AutoSize = True
        Me.Login_Forgetpasswort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Login_Forgetpasswort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login_Forgetpasswort.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Login_Forgetpasswort.Location = New System.Drawing.Point(77, 230)
        Me.Login_Forgetpasswort.Name = "Login_Forgetpasswort"
        Me.Login_Forgetpasswort.Size = New System.Drawing.Size(128, 13)
        Me.Login_Forgetpasswort.TabIndex = 155
        Me.Login_Forgetpasswort.Text = "Passwort Vergessen?"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.PictureBox14)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.Loginadresse)
        Me.Panel8.Location = New System.Drawing.Point(71, 190)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(338, 33)
        Me.Panel8.TabIndex = 154
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.InitialImage = CType(resources.GetObject("PictureBox14.InitialImage"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(310, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox14.TabIndex = 154
        Me.PictureBox14.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.PictureBox13)
        Me.Panel9.Location = New System.Drawing.Point(0, -1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(38, 33)
        Me.Panel9.TabIndex = 153
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox13.TabIndex = 152
        Me.PictureBox13.TabStop = False
        '
        'Loginadresse
        '
        Me.Loginadresse.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Loginadresse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Loginadresse.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Loginadresse.Location = New System.Drawing.Point(44, 4)
        Me.Loginadresse.Name = "Loginadresse"
        Me.Loginadresse.Size = New System.Drawing.Size(260, 17)
        Me.Loginadresse.TabIndex = 149
        Me.Loginadresse.Text = "IP-Adresse:Port"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.PictureBox15)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.Loginpasswort)
        Me.Panel6.Location = New System.Drawing.Point(70, 146)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(338, 33)
        Me.Panel6.TabIndex = 152
        '
        'PictureBox15
        '
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.InitialImage = CType(resources.GetObject("PictureBox15.InitialImage"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(310, 3)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.TabIndex = 155
        Me.PictureBox15.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.PictureBox12)
        Me.Panel7.Location = New System.Drawing.Point(0, -1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(38, 33)
        Me.Panel7.TabIndex = 153
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(20, 24)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox12.TabIndex = 152
        Me.PictureBox12.TabStop = False
        Me.InfoTip.SetToolTip(Me.PictureBox12, "Passwort")
        '
        'Loginpasswort
        '
        Me.Loginpasswort.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Loginpasswort.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Loginpasswort.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Loginpasswort.Location = New System.Drawing.Point(44, 4)
        Me.Loginpasswort.Name = "Loginpasswort"
        Me.Loginpasswort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Loginpasswort.Size = New System.Drawing.Size(260, 17)
        Me.Loginpasswort.TabIndex = 149
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(126, 27)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(56, 50)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 151
        Me.PictureBox10.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.PictureBox16)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.LoginName)
        Me.Panel4.Location = New System.Drawing.Point(70, 100)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(338, 33)
        Me.Panel4.TabIndex = 150
        '
        'PictureBox16
        '
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.InitialImage = CType(resources.GetObject("PictureBox16.InitialImage"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(310, 4)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(23, 24)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox16.TabIndex = 156
        Me.PictureBox16.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.PictureBox11)
        Me.Panel5.Location = New System.Drawing.Point(0, -1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(38, 33)
        Me.Panel5.TabIndex = 153
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(7, 4)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(21, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox11.TabIndex = 152
        Me.PictureBox11.TabStop = False
        Me.InfoTip.SetToolTip(Me.PictureBox11, "LoginName")
        '
        'LoginName
        '
        Me.LoginName.BackColor = System.Drawing.Color.White
        Me.LoginName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LoginName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.LoginName.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.LoginName.Location = New System.Drawing.Point(44, 4)
        Me.LoginName.Name = "LoginName"
        Me.LoginName.Size = New System.Drawing.Size(260, 17)
        Me.LoginName.TabIndex = 149
        Me.LoginName.Text = "LoginName:"
        '
        'Query_Konsole
        '
        Me.Query_Konsole.Controls.Add(Me.PictureBox21)
        Me.Query_Konsole.Controls.Add(Me.Queryinputbox)
        Me.Query_Konsole.Controls.Add(Me.Conninfos)
        Me.Query_Konsole.Controls.Add(Me.Panel19)
        Me.Query_Konsole.Controls.Add(Me.Query_konsole_Box)
        Me.Query_Konsole.Controls.Add(Me.Panel18)
        Me.Query_Konsole.Location = New System.Drawing.Point(4, 22)
        Me.Query_Konsole.Name = "Query_Konsole"
        Me.Query_Konsole.Padding = New System.Windows.Forms.Padding(3)
        Me.Query_Konsole.Size = New System.Drawing.Size(1244, 614)
        Me.Query_Konsole.TabIndex = 1
        Me.Query_Konsole.Text = "Query_Konsole"
        Me.Query_Konsole.UseVisualStyleBackColor = True
        '
        'PictureBox21
        '
        Me.PictureBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(5, 584)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(26, 23)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox21.TabIndex = 158
        Me.PictureBox21.TabStop = False
        Me.InfoTip.SetToolTip(Me.PictureBox21, "Eingabezeile: Gebe Befehle in die Zeile ein und schicke sie mit enter an den Serv" &
        "er")
        '
        'Queryinputbox
        '
        Me.Queryinputbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Queryinputbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Queryinputbox.Location = New System.Drawing.Point(35, 584)
        Me.Queryinputbox.Name = "Queryinputbox"
        Me.Queryinputbox.Size = New System.Drawing.Size(981, 23)
        Me.Queryinputbox.TabIndex = 157
        '
        'Conninfos
        '
        Me.Conninfos.AutoSize = True
        Me.Conninfos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Conninfos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conninfos.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Conninfos.Location = New System.Drawing.Point(32, 85)
        Me.Conninfos.Name = "Conninfos"
        Me.Conninfos.Size = New System.Drawing.Size(162, 13)
        Me.Conninfos.TabIndex = 156
        Me.Conninfos.Text = "Verbindungs-Informationen:"
        '
        'Panel19
        '
        Me.Panel19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel19.Controls.Add(Me.Button8)
        Me.Panel19.Controls.Add(Me.Button4)
        Me.Panel19.Controls.Add(Me.Button5)
        Me.Panel19.Controls.Add(Me.Label110)
        Me.Panel19.Location = New System.Drawing.Point(1026, 85)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(212, 525)
        Me.Panel19.TabIndex = 155
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(13, 48)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(186, 29)
        Me.Button8.TabIndex = 153
        Me.Button8.Text = "Verbindung Schließen"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(13, 138)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(186, 29)
        Me.Button4.TabIndex = 152
        Me.Button4.Text = "Log Speichern"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(13, 93)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(186, 29)
        Me.Button5.TabIndex = 151
        Me.Button5.Text = "Schriftart+Größe anpassen"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(10, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(65, 22)
        Me.Label110.TabIndex = 149
        Me.Label110.Text = "Optionen:"
        '
        'Query_konsole_Box
        '
        Me.Query_konsole_Box.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Query_konsole_Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Query_konsole_Box.Location = New System.Drawing.Point(3, 166)
        Me.Query_konsole_Box.Name = "Query_konsole_Box"
        Me.Query_konsole_Box.ReadOnly = True
        Me.Query_konsole_Box.Size = New System.Drawing.Size(1014, 412)
        Me.Query_konsole_Box.TabIndex = 154
        Me.Query_konsole_Box.Text = ""
        '
        'Panel18
        '
        Me.Panel18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel18.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel18.Controls.Add(Me.PictureBox19)
        Me.Panel18.Controls.Add(Me.Label109)
        Me.Panel18.Location = New System.Drawing.Point(3, 23)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(1238, 52)
        Me.Panel18.TabIndex = 148
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 152
        Me.PictureBox19.TabStop = False
        '
        'Label109
        '
        Me.Label109.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(68, 6)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(296, 40)
        Me.Label109.TabIndex = 145
        Me.Label109.Text = "TS3-Server Query-Konsole"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.sendBefehlbtn)
        Me.TabPage1.Controls.Add(Me.PictureBox20)
        Me.TabPage1.Controls.Add(Me.Commandsearch)
        Me.TabPage1.Controls.Add(Me.CommandSammlung)
        Me.TabPage1.Controls.Add(Me.Commandoutput)
        Me.TabPage1.Controls.Add(Me.Label108)
        Me.TabPage1.Controls.Add(Me.Panel17)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1244, 614)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Commands"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'sendBefehlbtn
        '
        Me.sendBefehlbtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sendBefehlbtn.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.sendBefehlbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sendBefehlbtn.FlatAppearance.BorderSize = 0
        Me.sendBefehlbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sendBefehlbtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.sendBefehlbtn.ForeColor = System.Drawing.Color.White
        Me.sendBefehlbtn.Location = New System.Drawing.Point(1062, 550)
        Me.sendBefehlbtn.Name = "sendBefehlbtn"
        Me.sendBefehlbtn.Size = New System.Drawing.Size(130, 27)
        Me.sendBefehlbtn.TabIndex = 154
        Me.sendBefehlbtn.Text = "Befehl senden"
        Me.InfoTip.SetToolTip(Me.sendBefehlbtn, "Schreibe die Befehl-Verwendung in die Befehlszeile der Konsole")
        Me.sendBefehlbtn.UseVisualStyleBackColor = False
        Me.sendBefehlbtn.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(46, 115)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(26, 23)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox20.TabIndex = 153
        Me.PictureBox20.TabStop = False
        Me.InfoTip.SetToolTip(Me.PictureBox20, "Suche nach einem Kommando")
        '
        'Commandsearch
        '
        Me.Commandsearch.BackColor = System.Drawing.SystemColors.Window
        Me.Commandsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Commandsearch.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Commandsearch.Location = New System.Drawing.Point(74, 116)
        Me.Commandsearch.Name = "Commandsearch"
        Me.Commandsearch.Size = New System.Drawing.Size(312, 23)
        Me.Commandsearch.TabIndex = 152
        '
        'CommandSammlung
        '
        Me.CommandSammlung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CommandSammlung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CommandSammlung.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.CommandSammlung.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.CommandSammlung.ForeColor = System.Drawing.SystemColors.Highlight
        Me.CommandSammlung.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.CommandSammlung.Location = New System.Drawing.Point(44, 142)
        Me.CommandSammlung.Name = "CommandSammlung"
        Me.CommandSammlung.Size = New System.Drawing.Size(345, 458)
        Me.CommandSammlung.TabIndex = 151
        Me.CommandSammlung.UseCompatibleStateImageBehavior = False
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 403
        '
        'Commandoutput
        '
        Me.Commandoutput.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Commandoutput.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Commandoutput.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Commandoutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Commandoutput.Location = New System.Drawing.Point(430, 94)
        Me.Commandoutput.Name = "Commandoutput"
        Me.Commandoutput.Size = New System.Drawing.Size(772, 495)
        Me.Commandoutput.TabIndex = 150
        Me.Commandoutput.Text = ""
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("News Cycle", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(41, 86)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(148, 22)
        Me.Label108.TabIndex = 149
        Me.Label108.Text = "Commands Sammlung:"
        '
        'Panel17
        '
        Me.Panel17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel17.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel17.Controls.Add(Me.PictureBox18)
        Me.Panel17.Controls.Add(Me.Label104)
        Me.Panel17.Location = New System.Drawing.Point(3, 23)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1238, 52)
        Me.Panel17.TabIndex = 147
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 152
        Me.PictureBox18.TabStop = False
        '
        'Label104
        '
        Me.Label104.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(68, 6)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(290, 40)
        Me.Label104.TabIndex = 145
        Me.Label104.Text = "TS3-Server Query Befehle"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel21)
        Me.TabPage2.Controls.Add(Me.Panel20)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1244, 614)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "User"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel21.Controls.Add(Me.User)
        Me.Panel21.Location = New System.Drawing.Point(3, 78)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1236, 535)
        Me.Panel21.TabIndex = 150
        '
        'User
        '
        Me.User.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.User.Location = New System.Drawing.Point(18, 3)
        Me.User.Name = "User"
        Me.User.Size = New System.Drawing.Size(1215, 494)
        Me.User.TabIndex = 149
        '
        'Panel20
        '
        Me.Panel20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel20.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel20.Controls.Add(Me.PictureBox22)
        Me.Panel20.Controls.Add(Me.Label42)
        Me.Panel20.Location = New System.Drawing.Point(3, 23)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1238, 52)
        Me.Panel20.TabIndex = 148
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 152
        Me.PictureBox22.TabStop = False
        '
        'Label42
        '
        Me.Label42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(68, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(191, 40)
        Me.Label42.TabIndex = 145
        Me.Label42.Text = "TS3-Server User"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel22)
        Me.TabPage3.Controls.Add(Me.Panel23)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1244, 614)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "ServerGruppen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel22.Controls.Add(Me.Servergroups)
        Me.Panel22.Location = New System.Drawing.Point(3, 78)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1236, 535)
        Me.Panel22.TabIndex = 152
        '
        'Servergroups
        '
        Me.Servergroups.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Servergroups.Location = New System.Drawing.Point(18, 3)
        Me.Servergroups.Name = "Servergroups"
        Me.Servergroups.Size = New System.Drawing.Size(1215, 494)
        Me.Servergroups.TabIndex = 149
        '
        'Panel23
        '
        Me.Panel23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel23.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel23.Controls.Add(Me.PictureBox23)
        Me.Panel23.Controls.Add(Me.Label111)
        Me.Panel23.Location = New System.Drawing.Point(3, 23)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1238, 52)
        Me.Panel23.TabIndex = 151
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.TabIndex = 152
        Me.PictureBox23.TabStop = False
        '
        'Label111
        '
        Me.Label111.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(68, 6)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(234, 40)
        Me.Label111.TabIndex = 145
        Me.Label111.Text = "TS3-Server Gruppen"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel24)
        Me.TabPage4.Controls.Add(Me.Panel25)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1244, 614)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "ServerChannel"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel24.Controls.Add(Me.Channels)
        Me.Panel24.Location = New System.Drawing.Point(3, 78)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1236, 535)
        Me.Panel24.TabIndex = 154
        '
        'Channels
        '
        Me.Channels.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Channels.Location = New System.Drawing.Point(18, 3)
        Me.Channels.Name = "Channels"
        Me.Channels.Size = New System.Drawing.Size(1215, 494)
        Me.Channels.TabIndex = 149
        '
        'Panel25
        '
        Me.Panel25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel25.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel25.Controls.Add(Me.PictureBox24)
        Me.Panel25.Controls.Add(Me.Label112)
        Me.Panel25.Location = New System.Drawing.Point(3, 23)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1238, 52)
        Me.Panel25.TabIndex = 153
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox24.TabIndex = 152
        Me.PictureBox24.TabStop = False
        '
        'Label112
        '
        Me.Label112.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(68, 6)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(227, 40)
        Me.Label112.TabIndex = 145
        Me.Label112.Text = "TS3-Server Channel"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.queryInfo)
        Me.TabPage5.Controls.Add(Me.Panel26)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1244, 614)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "ServerInfos"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'queryInfo
        '
        Me.queryInfo.AutoSize = True
        Me.queryInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.queryInfo.Location = New System.Drawing.Point(55, 101)
        Me.queryInfo.Name = "queryInfo"
        Me.queryInfo.Size = New System.Drawing.Size(23, 17)
        Me.queryInfo.TabIndex = 155
        Me.queryInfo.Text = "---"
        '
        'Panel26
        '
        Me.Panel26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel26.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel26.Controls.Add(Me.PictureBox25)
        Me.Panel26.Controls.Add(Me.Label113)
        Me.Panel26.Location = New System.Drawing.Point(3, 23)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(1238, 52)
        Me.Panel26.TabIndex = 154
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox25.TabIndex = 152
        Me.PictureBox25.TabStop = False
        '
        'Label113
        '
        Me.Label113.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(68, 6)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(289, 40)
        Me.Label113.TabIndex = 145
        Me.Label113.Text = "TS3-Server Informationen"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel27)
        Me.TabPage6.Controls.Add(Me.Panel28)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1244, 614)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "Server"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel27
        '
        Me.Panel27.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel27.Controls.Add(Me.Server)
        Me.Panel27.Location = New System.Drawing.Point(3, 78)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(1236, 535)
        Me.Panel27.TabIndex = 156
        '
        'Server
        '
        Me.Server.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Server.Location = New System.Drawing.Point(18, 3)
        Me.Server.Name = "Server"
        Me.Server.Size = New System.Drawing.Size(1215, 494)
        Me.Server.TabIndex = 149
        '
        'Panel28
        '
        Me.Panel28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel28.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel28.Controls.Add(Me.PictureBox26)
        Me.Panel28.Controls.Add(Me.Label114)
        Me.Panel28.Location = New System.Drawing.Point(3, 23)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(1238, 52)
        Me.Panel28.TabIndex = 155
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(22, 3)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(52, 46)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox26.TabIndex = 152
        Me.PictureBox26.TabStop = False
        '
        'Label114
        '
        Me.Label114.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(68, 6)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(210, 40)
        Me.Label114.TabIndex = 145
        Me.Label114.Text = "TS3-Server Server"
        '
        'Hamachi
        '
        Me.Hamachi.Controls.Add(Me.Label98)
        Me.Hamachi.Controls.Add(Me.Button7)
        Me.Hamachi.Controls.Add(Me.Button6)
        Me.Hamachi.Controls.Add(Me.Panel16)
        Me.Hamachi.Location = New System.Drawing.Point(4, 22)
        Me.Hamachi.Name = "Hamachi"
        Me.Hamachi.Size = New System.Drawing.Size(1277, 652)
        Me.Hamachi.TabIndex = 4
        Me.Hamachi.Text = "TabPage1"
        Me.Hamachi.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label98.Location = New System.Drawing.Point(481, 120)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(394, 52)
        Me.Label98.TabIndex = 151
        Me.Label98.Text = resources.GetString("Label98.Text")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Button7.Location = New System.Drawing.Point(79, 221)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(194, 31)
        Me.Button7.TabIndex = 149
        Me.Button7.Text = "Hamachi starten"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Button6.Location = New System.Drawing.Point(79, 141)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(194, 31)
        Me.Button6.TabIndex = 148
        Me.Button6.Text = "Hamachi Installieren"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel16.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel16.Controls.Add(Me.Label97)
        Me.Panel16.Location = New System.Drawing.Point(10, 37)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(1245, 52)
        Me.Panel16.TabIndex = 147
        '
        'Label97
        '
        Me.Label97.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("News Cycle", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(38, 5)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(243, 40)
        Me.Label97.TabIndex = 145
        Me.Label97.Text = "Hamachi Virtuell LAN"
        '
        'WerbungP
        '
        Me.WerbungP.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.WerbungP.Controls.Add(Me.WerbungB)
        Me.WerbungP.Location = New System.Drawing.Point(153, 680)
        Me.WerbungP.Name = "WerbungP"
        Me.WerbungP.Size = New System.Drawing.Size(970, 100)
        Me.WerbungP.TabIndex = 151
        '
        'WerbungB
        '
        Me.WerbungB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WerbungB.IsWebBrowserContextMenuEnabled = False
        Me.WerbungB.Location = New System.Drawing.Point(0, 0)
        Me.WerbungB.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WerbungB.Name = "WerbungB"
        Me.WerbungB.ScriptErrorsSuppressed = True
        Me.WerbungB.ScrollBarsEnabled = False
        Me.WerbungB.Size = New System.Drawing.Size(970, 100)
        Me.WerbungB.TabIndex = 1
        Me.WerbungB.Url = New System.Uri("", System.UriKind.Relative)
        '
        'InfoTip
        '
        Me.InfoTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(140, 782)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Internet:"
        Me.InfoTip.SetToolTip(Me.Label32, "Zeigt ob das Programm eine Internetverbindung finden kann")
        '
        'Version
        '
        Me.Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Version.AutoSize = True
        Me.Version.Location = New System.Drawing.Point(12, 782)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(16, 13)
        Me.Version.TabIndex = 4
        Me.Version.Text = "---"
        Me.InfoTip.SetToolTip(Me.Version, "TS3ServerCreator Programm Aktuelle Version" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entwickelt von: Max Mustermann" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(413, 782)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 13)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Server_Verbindung:"
        Me.InfoTip.SetToolTip(Me.Label34, "Zeigt ob der Server errichbar ist von dem Daten geladen werden")
        '
        'Label96
        '
        Me.Label96.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(733, 782)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(50, 13)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "Updates:"
        Me.InfoTip.SetToolTip(Me.Label96, "Zeigt ob der Updater ein Update Packet gefunden hat")
        '
        'Network
        '
        Me.Network.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Network.AutoSize = True
        Me.Network.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Network.Location = New System.Drawing.Point(191, 782)
        Me.Network.Name = "Network"
        Me.Network.Size = New System.Drawing.Size(16, 13)
        Me.Network.TabIndex = 2
        Me.Network.Text = "---"
        '
        'SConn
        '
        Me.SConn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SConn.AutoSize = True
        Me.SConn.Cursor = System.Windows.Forms.Cursors.Default
        Me.SConn.Location = New System.Drawing.Point(520, 782)
        Me.SConn.Name = "SConn"
        Me.SConn.Size = New System.Drawing.Size(16, 13)
        Me.SConn.TabIndex = 5
        Me.SConn.Text = "---"
        '
        'Update
        '
        Me.Update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Update.AutoSize = True
        Me.Update.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Update.Location = New System.Drawing.Point(789, 782)
        Me.Update.Name = "Update"
        Me.Update.Size = New System.Drawing.Size(16, 13)
        Me.Update.TabIndex = 7
        Me.Update.Text = "---"
        '
        'WarnTip
        '
        Me.WarnTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        '
        'WerbungP2
        '
        Me.WerbungP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WerbungP2.Location = New System.Drawing.Point(1279, 665)
        Me.WerbungP2.Name = "WerbungP2"
        Me.WerbungP2.Size = New System.Drawing.Size(958, 104)
        Me.WerbungP2.TabIndex = 152
        '
        'HS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1274, 802)
        Me.Controls.Add(Me.WerbungP2)
        Me.Controls.Add(Me.WerbungP)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Update)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.SConn)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Network)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.HSControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "HS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.HSControl.ResumeLayout(False)
        Me.Startseite.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Settings.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.blacklistpanel.ResumeLayout(False)
        Me.blacklistpanel.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.whitelistpanel.ResumeLayout(False)
        Me.whitelistpanel.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Logspanel.ResumeLayout(False)
        Me.Logspanel.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Datenbankpanel.ResumeLayout(False)
        Me.Datenbankpanel.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Dateipanel.ResumeLayout(False)
        Me.Dateipanel.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Abfragepanel.ResumeLayout(False)
        Me.Abfragepanel.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sourcepanel.ResumeLayout(False)
        Me.Sourcepanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Verbindungspanel.ResumeLayout(False)
        Me.Verbindungspanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Verbindung.ResumeLayout(False)
        Me.Verbindung.PerformLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Source.ResumeLayout(False)
        Me.Source.PerformLayout()
        Me.AbfrageKonsole.ResumeLayout(False)
        Me.AbfrageKonsole.PerformLayout()
        Me.Datei_Übertragung.ResumeLayout(False)
        Me.Datei_Übertragung.PerformLayout()
        Me.Datenbank.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Logs.ResumeLayout(False)
        Me.Logs.PerformLayout()
        Me.Whitelist.ResumeLayout(False)
        Me.Whitelist.PerformLayout()
        Me.Blacklist.ResumeLayout(False)
        Me.Blacklist.PerformLayout()
        Me.Konsole.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.QueryKonsole.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Login.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Query_Konsole.ResumeLayout(False)
        Me.Query_Konsole.PerformLayout()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        CType(Me.User, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        CType(Me.Servergroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        CType(Me.Channels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        CType(Me.Server, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Hamachi.ResumeLayout(False)
        Me.Hamachi.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.WerbungP.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
