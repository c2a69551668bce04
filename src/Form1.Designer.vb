Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim FormatterSettings1 As Gnostice.Documents.FormatterSettings = New Gnostice.Documents.FormatterSettings()
        Dim SpreadSheetFormatterSettings1 As Gnostice.Documents.Spreadsheet.SpreadSheetFormatterSettings = New Gnostice.Documents.Spreadsheet.SpreadSheetFormatterSettings()
        Dim PageSettings1 As Gnostice.Documents.PageSettings = New Gnostice.Documents.PageSettings()
        Dim Margins1 As Gnostice.Documents.Margins = New Gnostice.Documents.Margins()
        Dim SheetOptions1 As Gnostice.Documents.Spreadsheet.SheetOptions = New Gnostice.Documents.Spreadsheet.SheetOptions()
        Dim SheetOptions2 As Gnostice.Documents.Spreadsheet.SheetOptions = New Gnostice.Documents.Spreadsheet.SheetOptions()
        Dim TXTFormatterSettings1 As Gnostice.Documents.TXTFormatterSettings = New Gnostice.Documents.TXTFormatterSettings()
        Dim PageSettings2 As Gnostice.Documents.PageSettings = New Gnostice.Documents.PageSettings()
        Dim Margins2 As Gnostice.Documents.Margins = New Gnostice.Documents.Margins()
        Dim RenderingSettings1 As Gnostice.Graphics.RenderingSettings = New Gnostice.Graphics.RenderingSettings()
        Dim ImageRenderingSettings1 As Gnostice.Graphics.ImageRenderingSettings = New Gnostice.Graphics.ImageRenderingSettings()
        Dim LineArtRenderingSettings1 As Gnostice.Graphics.LineArtRenderingSettings = New Gnostice.Graphics.LineArtRenderingSettings()
        Dim ResolutionSettings1 As Gnostice.Graphics.ResolutionSettings = New Gnostice.Graphics.ResolutionSettings()
        Dim TextRenderingSettings1 As Gnostice.Graphics.TextRenderingSettings = New Gnostice.Graphics.TextRenderingSettings()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.chk_Loggen = New System.Windows.Forms.CheckBox()
        Me.chk_Archivieren = New System.Windows.Forms.CheckBox()
        Me.Txt_TrennVor = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Statustext = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PruefInterval = New System.Windows.Forms.Timer(Me.components)
        Me.txt_IntervalInbound = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Chk_Trennblatt = New System.Windows.Forms.CheckBox()
        Me.Chk_Systemtray = New System.Windows.Forms.CheckBox()
        Me.Chk_NichtDrucken = New System.Windows.Forms.CheckBox()
        Me.chk_EsSollGezipptWerden = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.chk_Schreibschutz = New System.Windows.Forms.CheckBox()
        Me.Chk_Startautomatik = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.txt_AnwendungSumatra = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Txt_ProtectionPfad = New System.Windows.Forms.TextBox()
        Me.chk_MeldungAnAdmin = New System.Windows.Forms.CheckBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Lab_Druckerfehler = New System.Windows.Forms.Label()
        Me.Lab_ZaehlerGedruckt = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chk_DateiFehler = New System.Windows.Forms.CheckBox()
        Me.chk_ProgrammFehler = New System.Windows.Forms.CheckBox()
        Me.chk_DateiZugriffsFehler = New System.Windows.Forms.CheckBox()
        Me.Txt_InboundPfad = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txt_DrFilter1 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_DrFilter0 = New System.Windows.Forms.TextBox()
        Me.txt_DrFilter2 = New System.Windows.Forms.TextBox()
        Me.txt_DrFilter3 = New System.Windows.Forms.TextBox()
        Me.But_SetPDF = New System.Windows.Forms.Button()
        Me.But_TxtRtf = New System.Windows.Forms.Button()
        Me.But_EMail = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txt_Sender = New System.Windows.Forms.TextBox()
        Me.txt_Port = New System.Windows.Forms.TextBox()
        Me.txt_Kennwort = New System.Windows.Forms.TextBox()
        Me.txt_Benutzer = New System.Windows.Forms.TextBox()
        Me.txt_MailServer = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.txt_SendTo = New System.Windows.Forms.TextBox()
        Me.Txt_Eigenertext = New System.Windows.Forms.TextBox()
        Me.txt_Nachrichtentext = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.opt_Eigener = New System.Windows.Forms.RadioButton()
        Me.opt_Vorgabe = New System.Windows.Forms.RadioButton()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txt_Error = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Chk_TrBlStd = New System.Windows.Forms.CheckBox()
        Me.Chk_TrBl1 = New System.Windows.Forms.CheckBox()
        Me.Chk_TrBl2 = New System.Windows.Forms.CheckBox()
        Me.Chk_TrBl3 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenPDFFile = New System.Windows.Forms.OpenFileDialog()
        Me.Pan_SetPDF = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_ZeitpunktTagesberichtSenden = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.opt_immerTagesbericht = New System.Windows.Forms.RadioButton()
        Me.opt_Sofortversand = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chk_SendTo = New System.Windows.Forms.CheckBox()
        Me.Pan_Pfade = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txt_Exemplare3 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt_Exemplare2 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt_Exemplare1 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txt_Exemplare0 = New System.Windows.Forms.TextBox()
        Me.chk_Drucker0 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.chk_Drucker3 = New System.Windows.Forms.CheckBox()
        Me.chk_Drucker2 = New System.Windows.Forms.CheckBox()
        Me.chk_Drucker1 = New System.Windows.Forms.CheckBox()
        Me.Com_Dr3 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Com_Dr2 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.com_Dr1 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.com_Dr0 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OPT_AnwendungSumatra = New System.Windows.Forms.RadioButton()
        Me.Pan_EMail = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_Betreff = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AutoBlinker = New System.Windows.Forms.Panel()
        Me.Blinker = New System.Windows.Forms.Timer(Me.components)
        Me.IntervalTXTRTF = New System.Windows.Forms.Timer(Me.components)
        Me.IntervallEMail = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Pan_Zip = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.But_Zippen = New System.Windows.Forms.Button()
        Me.txt_Aktionsliste = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.timer_Tagesbericht = New System.Windows.Forms.Timer(Me.components)
        Me.KompletterTagesbericht = New System.Windows.Forms.TextBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.HistoryLoeschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeldungenSofortVersendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeineToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.SofortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MalTäglichToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.EmailTextvorgabeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailEigentextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktionenToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.AktionenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutostartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArchivierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LöschenErlaubenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZippenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.NurVersendennichtDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeliebigePDFAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SuchenImArchivOrdnerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentViewer2 = New Gnostice.Documents.Controls.WinForms.DocumentViewer()
        Me.lab_SeitenzahlViewer = New System.Windows.Forms.Label()
        Me.StatusBlattText = New System.Windows.Forms.TextBox()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Pan_SetPDF.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Pan_Pfade.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Pan_EMail.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pan_Zip.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(620, 500)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 50)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Beenden"
        Me.ToolTip1.SetToolTip(Me.Button2, " Beendet nach einer Sicherheitsabfrage das Programm ")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(770, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(496, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = " E I N S T E L L U N G E N"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button4.Location = New System.Drawing.Point(15, 500)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(91, 50)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "PDF anzeigen"
        Me.ToolTip1.SetToolTip(Me.Button4, " Zeigt und lädt beliebige PDF Dateien")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'chk_Loggen
        '
        Me.chk_Loggen.AutoSize = True
        Me.chk_Loggen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Loggen.Location = New System.Drawing.Point(24, 44)
        Me.chk_Loggen.Name = "chk_Loggen"
        Me.chk_Loggen.Size = New System.Drawing.Size(109, 17)
        Me.chk_Loggen.TabIndex = 9
        Me.chk_Loggen.Text = "LOG-Datei führen"
        Me.ToolTip1.SetToolTip(Me.chk_Loggen, " aktiviert/deaktiviert das Schreiben einer LOG-Datei  ")
        Me.chk_Loggen.UseVisualStyleBackColor = True
        '
        'chk_Archivieren
        '
        Me.chk_Archivieren.AutoSize = True
        Me.chk_Archivieren.Checked = True
        Me.chk_Archivieren.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_Archivieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Archivieren.Location = New System.Drawing.Point(24, 80)
        Me.chk_Archivieren.Name = "chk_Archivieren"
        Me.chk_Archivieren.Size = New System.Drawing.Size(342, 17)
        Me.chk_Archivieren.TabIndex = 12
        Me.chk_Archivieren.Text = "Archivieren der Original-Dateien nach Übergabe des Druckauftrags"
        Me.ToolTip1.SetToolTip(Me.chk_Archivieren, " aktiviert/deaktiviert das Verschieben der Original-Dokumente in den dafür festge" &
        "legten Ordner ")
        Me.chk_Archivieren.UseVisualStyleBackColor = True
        '
        'Txt_TrennVor
        '
        Me.Txt_TrennVor.Location = New System.Drawing.Point(11, 93)
        Me.Txt_TrennVor.Name = "Txt_TrennVor"
        Me.Txt_TrennVor.Size = New System.Drawing.Size(409, 20)
        Me.Txt_TrennVor.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Txt_TrennVor, " bestimmen Sie hier den Speicherort zum ablegen der Log-Datei ")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Log-Ordner"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1, Me.Statustext})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 556)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(737, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.Stretch = False
        Me.StatusStrip1.TabIndex = 15
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(61, 17)
        Me.ToolStripStatusLabel1.Text = "------>>>"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(150, 16)
        Me.ToolStripProgressBar1.Step = 5
        '
        'Statustext
        '
        Me.Statustext.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Statustext.Name = "Statustext"
        Me.Statustext.Size = New System.Drawing.Size(23, 17)
        Me.Statustext.Text = "OK"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(16, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 40)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(226, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(89, 17)
        Me.RadioButton1.TabIndex = 17
        Me.RadioButton1.Text = "Automatik ein"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(226, 32)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton2.TabIndex = 18
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Automatik aus"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PruefInterval
        '
        Me.PruefInterval.Interval = 10000
        Me.PruefInterval.Tag = "alle 10 Sekunden"
        '
        'txt_IntervalInbound
        '
        Me.txt_IntervalInbound.Location = New System.Drawing.Point(96, 9)
        Me.txt_IntervalInbound.Name = "txt_IntervalInbound"
        Me.txt_IntervalInbound.Size = New System.Drawing.Size(42, 20)
        Me.txt_IntervalInbound.TabIndex = 20
        Me.txt_IntervalInbound.Text = "15"
        Me.txt_IntervalInbound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txt_IntervalInbound, " Legen sie hier den Zeitinterval in Minuten fest in der PDF Studio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " nach neu einge" &
        "gangenen Dokumenten (PDF.XPS,CHM)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " im vorgegebenen Verzeichnis such" &
        "en soll ")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 14)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Prüfinterval"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(139, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Minute(n)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Chk_Trennblatt)
        Me.GroupBox1.Controls.Add(Me.Chk_Systemtray)
        Me.GroupBox1.Controls.Add(Me.Chk_NichtDrucken)
        Me.GroupBox1.Controls.Add(Me.chk_EsSollGezipptWerden)
        Me.GroupBox1.Controls.Add(Me.txt_IntervalInbound)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.chk_Schreibschutz)
        Me.GroupBox1.Controls.Add(Me.Chk_Startautomatik)
        Me.GroupBox1.Controls.Add(Me.chk_Loggen)
        Me.GroupBox1.Controls.Add(Me.chk_Archivieren)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(468, 235)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'Chk_Trennblatt
        '
        Me.Chk_Trennblatt.AutoSize = True
        Me.Chk_Trennblatt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Trennblatt.Location = New System.Drawing.Point(24, 176)
        Me.Chk_Trennblatt.Name = "Chk_Trennblatt"
        Me.Chk_Trennblatt.Size = New System.Drawing.Size(256, 17)
        Me.Chk_Trennblatt.TabIndex = 94
        Me.Chk_Trennblatt.Text = "Vor jedem Druckauftrag ein Trennblatt ausgeben"
        Me.ToolTip1.SetToolTip(Me.Chk_Trennblatt, " Trennblatt vor Druckauftrag ausgeben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Muss sich im Programmordner befinden " &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Name :    Neues Dokument.pdf ")
        Me.Chk_Trennblatt.UseVisualStyleBackColor = True
        '
        'Chk_Systemtray
        '
        Me.Chk_Systemtray.AutoSize = True
        Me.Chk_Systemtray.Checked = True
        Me.Chk_Systemtray.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_Systemtray.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Systemtray.Location = New System.Drawing.Point(24, 196)
        Me.Chk_Systemtray.Name = "Chk_Systemtray"
        Me.Chk_Systemtray.Size = New System.Drawing.Size(181, 17)
        Me.Chk_Systemtray.TabIndex = 93
        Me.Chk_Systemtray.Text = "Fenster verkleinern in Systemtray"
        Me.ToolTip1.SetToolTip(Me.Chk_Systemtray, " Anwendungsfenster wird im Systemtray verkleinert. ")
        Me.Chk_Systemtray.UseVisualStyleBackColor = True
        '
        'Chk_NichtDrucken
        '
        Me.Chk_NichtDrucken.AutoSize = True
        Me.Chk_NichtDrucken.Enabled = False
        Me.Chk_NichtDrucken.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_NichtDrucken.Location = New System.Drawing.Point(24, 216)
        Me.Chk_NichtDrucken.Name = "Chk_NichtDrucken"
        Me.Chk_NichtDrucken.Size = New System.Drawing.Size(346, 17)
        Me.Chk_NichtDrucken.TabIndex = 92
        Me.Chk_NichtDrucken.Text = "eingehende Dokumente  nicht drucken nur Email-Benachrichtigung "
        Me.ToolTip1.SetToolTip(Me.Chk_NichtDrucken, " Es werden keine eingegangenen Dokumente gedruckt jedoch werden Sie wenn gewuensch" &
        "t per Email über den Eingang informiert  ")
        Me.Chk_NichtDrucken.UseVisualStyleBackColor = True
        Me.Chk_NichtDrucken.Visible = False
        '
        'chk_EsSollGezipptWerden
        '
        Me.chk_EsSollGezipptWerden.AutoSize = True
        Me.chk_EsSollGezipptWerden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_EsSollGezipptWerden.Location = New System.Drawing.Point(24, 99)
        Me.chk_EsSollGezipptWerden.Name = "chk_EsSollGezipptWerden"
        Me.chk_EsSollGezipptWerden.Size = New System.Drawing.Size(297, 17)
        Me.chk_EsSollGezipptWerden.TabIndex = 91
        Me.chk_EsSollGezipptWerden.Text = "Dokumente vor dem verschieben ins Archiv zippen (.gzip)"
        Me.ToolTip1.SetToolTip(Me.chk_EsSollGezipptWerden, " PDF-Dokumente werden vor dem verschieben in dem Protection-Ordner komprimiert ")
        Me.chk_EsSollGezipptWerden.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(40, 132)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(366, 46)
        Me.Label35.TabIndex = 90
        Me.Label35.Text = "Achtung: wird diese Aktion nicht aktiviert werden eingegangene und schreibgeschü" &
    "tze Dokumente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nicht aus Inboundordner entfernt und somit jedes mal wieder angedruckt."
        '
        'chk_Schreibschutz
        '
        Me.chk_Schreibschutz.AutoSize = True
        Me.chk_Schreibschutz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Schreibschutz.Location = New System.Drawing.Point(24, 117)
        Me.chk_Schreibschutz.Name = "chk_Schreibschutz"
        Me.chk_Schreibschutz.Size = New System.Drawing.Size(376, 17)
        Me.chk_Schreibschutz.TabIndex = 89
        Me.chk_Schreibschutz.Text = "eingehende Dokumente trotz Schreibschutz aus Inbound-Ordner löschen?"
        Me.ToolTip1.SetToolTip(Me.chk_Schreibschutz, " erlaubt das Loeschen schreibgeschuetzter PDF Dokumente im Inbound-Ordner ")
        Me.chk_Schreibschutz.UseVisualStyleBackColor = True
        '
        'Chk_Startautomatik
        '
        Me.Chk_Startautomatik.AutoSize = True
        Me.Chk_Startautomatik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_Startautomatik.Location = New System.Drawing.Point(24, 62)
        Me.Chk_Startautomatik.Name = "Chk_Startautomatik"
        Me.Chk_Startautomatik.Size = New System.Drawing.Size(229, 17)
        Me.Chk_Startautomatik.TabIndex = 53
        Me.Chk_Startautomatik.Text = "Nach Programmstart Automatik einschalten"
        Me.ToolTip1.SetToolTip(Me.Chk_Startautomatik, " aktiviert/deaktiviert das automatische Starten des Automatikmodus nach dem Progra" &
        "mmstart ")
        Me.Chk_Startautomatik.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button6.Location = New System.Drawing.Point(110, 500)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(91, 50)
        Me.Button6.TabIndex = 24
        Me.Button6.Text = "PDF suchen"
        Me.ToolTip1.SetToolTip(Me.Button6, " Eine Funktion zum suchen im Archivordner ")
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(204, 500)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(112, 50)
        Me.Button8.TabIndex = 26
        Me.Button8.Text = "Einstellungen"
        Me.ToolTip1.SetToolTip(Me.Button8, " Ermöglicht das Programm diverse Parameter zu übergeben ")
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(1135, 522)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(118, 30)
        Me.Button11.TabIndex = 29
        Me.Button11.Text = "Speichern"
        Me.ToolTip1.SetToolTip(Me.Button11, "Vorgenommene Änderungen an den Einstellungen speichern und übernehmen ")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(423, 171)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(41, 20)
        Me.Button16.TabIndex = 51
        Me.Button16.Text = "...."
        Me.Button16.UseVisualStyleBackColor = False
        '
        'txt_AnwendungSumatra
        '
        Me.txt_AnwendungSumatra.Location = New System.Drawing.Point(11, 171)
        Me.txt_AnwendungSumatra.Name = "txt_AnwendungSumatra"
        Me.txt_AnwendungSumatra.Size = New System.Drawing.Size(409, 20)
        Me.txt_AnwendungSumatra.TabIndex = 40
        Me.txt_AnwendungSumatra.Text = "C:\Program Files\SumatraPDF\SumatraPDF.exe"
        Me.ToolTip1.SetToolTip(Me.txt_AnwendungSumatra, " Hinterlegen sie hier den kopletten Pfad und Dateinamen des Programms SumatraPDF" &
        " .")
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(423, 94)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(41, 20)
        Me.Button15.TabIndex = 50
        Me.Button15.Text = "...."
        Me.ToolTip1.SetToolTip(Me.Button15, " Wählen sie aus bereits bestehenden Laufwerken und Ordner ")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(423, 56)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(41, 20)
        Me.Button18.TabIndex = 55
        Me.Button18.Text = "...."
        Me.ToolTip1.SetToolTip(Me.Button18, " Wählen sie aus bereits bestehenden Laufwerken und Ordner ")
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Txt_ProtectionPfad
        '
        Me.Txt_ProtectionPfad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ProtectionPfad.Location = New System.Drawing.Point(11, 56)
        Me.Txt_ProtectionPfad.Name = "Txt_ProtectionPfad"
        Me.Txt_ProtectionPfad.Size = New System.Drawing.Size(409, 20)
        Me.Txt_ProtectionPfad.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.Txt_ProtectionPfad, " festgelegter Speicherort der Original Dokumente ")
        '
        'chk_MeldungAnAdmin
        '
        Me.chk_MeldungAnAdmin.AutoSize = True
        Me.chk_MeldungAnAdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_MeldungAnAdmin.Location = New System.Drawing.Point(25, 21)
        Me.chk_MeldungAnAdmin.Name = "chk_MeldungAnAdmin"
        Me.chk_MeldungAnAdmin.Size = New System.Drawing.Size(235, 17)
        Me.chk_MeldungAnAdmin.TabIndex = 13
        Me.chk_MeldungAnAdmin.Text = "Melden von Informationen per EMail an ......."
        Me.ToolTip1.SetToolTip(Me.chk_MeldungAnAdmin, " Schickt bei Eingang neuer PDF Dokumente in den Inbound-Ordner eine kurze Nachric" &
        "ht an vordefinierte Email-Adressen.  ")
        Me.chk_MeldungAnAdmin.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(78, 93)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(304, 20)
        Me.TextBox8.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TextBox8, " Geben sie hier bitte eine Email-Adresse ein ")
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(78, 71)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(304, 20)
        Me.TextBox7.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.TextBox7, " Geben sie hier bitte eine Email-Adresse ein ")
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(383, 69)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 18
        Me.Button13.Text = "Testen"
        Me.ToolTip1.SetToolTip(Me.Button13, "  Schickt eine Test-EMail zur angegebenen Adresse ")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(383, 91)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(75, 23)
        Me.Button14.TabIndex = 19
        Me.Button14.Text = "Testen"
        Me.ToolTip1.SetToolTip(Me.Button14, "  Schickt eine Test-EMail zur angegebenen Adresse ")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(423, 48)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(41, 20)
        Me.Button19.TabIndex = 55
        Me.Button19.Text = "...."
        Me.ToolTip1.SetToolTip(Me.Button19, " Wählen sie aus bereits bestehenden Laufwerken und Ordner ")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(11, 48)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(412, 20)
        Me.TextBox9.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.TextBox9, " festgelegter Speicherort der Original Dokumente ")
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(11, 89)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(412, 20)
        Me.TextBox10.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TextBox10, " bestimmen Sie hier den Speicherort zum ablegen der Log-Datei ")
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(423, 90)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(41, 20)
        Me.Button20.TabIndex = 50
        Me.Button20.Text = "...."
        Me.ToolTip1.SetToolTip(Me.Button20, " Wählen sie aus bereits bestehenden Laufwerken und Ordner ")
        Me.Button20.UseVisualStyleBackColor = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(11, 131)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(412, 20)
        Me.TextBox11.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.TextBox11, " Hinterlegen sie hier den kopletten Pfad und Dateinamen des Programms SumatraPDF" &
        " .")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(120, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 13)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "AUS"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label27, " Status der ZIP-Funktion ")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(184, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(82, 13)
        Me.Label28.TabIndex = 102
        Me.Label28.Text = "wurde archiviert"
        Me.ToolTip1.SetToolTip(Me.Label28, " erkannte PRG-Fehler ")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(184, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(144, 13)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "aus Eingangsordner gelöscht"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label22, " Zeigt die Anzahl aktivierter Email-Adresen an ")
        '
        'Lab_Druckerfehler
        '
        Me.Lab_Druckerfehler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_Druckerfehler.Location = New System.Drawing.Point(651, 60)
        Me.Lab_Druckerfehler.Name = "Lab_Druckerfehler"
        Me.Lab_Druckerfehler.Size = New System.Drawing.Size(50, 13)
        Me.Lab_Druckerfehler.TabIndex = 99
        Me.Lab_Druckerfehler.Text = "0"
        Me.Lab_Druckerfehler.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Lab_Druckerfehler, "erkannte Druckerfehler")
        Me.Lab_Druckerfehler.Visible = False
        '
        'Lab_ZaehlerGedruckt
        '
        Me.Lab_ZaehlerGedruckt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lab_ZaehlerGedruckt.ForeColor = System.Drawing.Color.Black
        Me.Lab_ZaehlerGedruckt.Location = New System.Drawing.Point(651, 17)
        Me.Lab_ZaehlerGedruckt.Name = "Lab_ZaehlerGedruckt"
        Me.Lab_ZaehlerGedruckt.Size = New System.Drawing.Size(50, 13)
        Me.Lab_ZaehlerGedruckt.TabIndex = 96
        Me.Lab_ZaehlerGedruckt.Text = "0"
        Me.Lab_ZaehlerGedruckt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Lab_ZaehlerGedruckt, " Zeigt die Anzahl bereits gedruckter Dokumente seit Programminstallation an ")
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(651, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 13)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "0"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label18, " Zeigt die aktuelle Anzahl an Druckaufträgen in der Druckerwarteschlange an ")
        '
        'chk_DateiFehler
        '
        Me.chk_DateiFehler.AutoSize = True
        Me.chk_DateiFehler.Enabled = False
        Me.chk_DateiFehler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_DateiFehler.Location = New System.Drawing.Point(1803, 343)
        Me.chk_DateiFehler.Name = "chk_DateiFehler"
        Me.chk_DateiFehler.Size = New System.Drawing.Size(110, 17)
        Me.chk_DateiFehler.TabIndex = 20
        Me.chk_DateiFehler.Text = "Dateizugriffsfehler"
        Me.ToolTip1.SetToolTip(Me.chk_DateiFehler, " Schickt bei auftretenden Störungen ( z.B. Druckerausfall, defekte PDF-Files, Zugr" &
        "iffsproblemen usw.) an vordefinierte EMail-Adresse. ")
        Me.chk_DateiFehler.UseVisualStyleBackColor = True
        Me.chk_DateiFehler.Visible = False
        '
        'chk_ProgrammFehler
        '
        Me.chk_ProgrammFehler.AutoSize = True
        Me.chk_ProgrammFehler.Enabled = False
        Me.chk_ProgrammFehler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_ProgrammFehler.Location = New System.Drawing.Point(1803, 360)
        Me.chk_ProgrammFehler.Name = "chk_ProgrammFehler"
        Me.chk_ProgrammFehler.Size = New System.Drawing.Size(142, 17)
        Me.chk_ProgrammFehler.TabIndex = 21
        Me.chk_ProgrammFehler.Text = "schwere Programmfehler"
        Me.ToolTip1.SetToolTip(Me.chk_ProgrammFehler, " Schickt bei auftretenden Störungen ( z.B. Druckerausfall, defekte PDF-Files, Zugr" &
        "iffsproblemen usw.) an vordefinierte EMail-Adresse. ")
        Me.chk_ProgrammFehler.UseVisualStyleBackColor = True
        Me.chk_ProgrammFehler.Visible = False
        '
        'chk_DateiZugriffsFehler
        '
        Me.chk_DateiZugriffsFehler.AutoSize = True
        Me.chk_DateiZugriffsFehler.Checked = True
        Me.chk_DateiZugriffsFehler.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_DateiZugriffsFehler.Enabled = False
        Me.chk_DateiZugriffsFehler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_DateiZugriffsFehler.Location = New System.Drawing.Point(1803, 326)
        Me.chk_DateiZugriffsFehler.Name = "chk_DateiZugriffsFehler"
        Me.chk_DateiZugriffsFehler.Size = New System.Drawing.Size(119, 17)
        Me.chk_DateiZugriffsFehler.TabIndex = 24
        Me.chk_DateiZugriffsFehler.Text = "Email-Versandfehler"
        Me.ToolTip1.SetToolTip(Me.chk_DateiZugriffsFehler, " Schickt bei auftretenden Störungen ( z.B. Druckerausfall, defekte PDF-Files, Zugr" &
        "iffsproblemen usw.) an vordefinierte EMail-Adresse. ")
        Me.chk_DateiZugriffsFehler.UseVisualStyleBackColor = True
        Me.chk_DateiZugriffsFehler.Visible = False
        '
        'Txt_InboundPfad
        '
        Me.Txt_InboundPfad.Location = New System.Drawing.Point(11, 20)
        Me.Txt_InboundPfad.Name = "Txt_InboundPfad"
        Me.Txt_InboundPfad.Size = New System.Drawing.Size(409, 20)
        Me.Txt_InboundPfad.TabIndex = 91
        Me.ToolTip1.SetToolTip(Me.Txt_InboundPfad, " Tragen Sie hier den Ordner ein welcher von PDF Studio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " in regelmäßigen Zeita" &
        "bständen überwacht werden soll  ")
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.BackgroundImage = CType(resources.GetObject("Button5.BackgroundImage"), System.Drawing.Image)
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(428, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(28, 35)
        Me.Button5.TabIndex = 92
        Me.Button5.Text = "...."
        Me.ToolTip1.SetToolTip(Me.Button5, " Wählen sie aus bereits bestehenden Laufwerken und Ordner ")
        Me.Button5.UseVisualStyleBackColor = False
        '
        'txt_DrFilter1
        '
        Me.txt_DrFilter1.Location = New System.Drawing.Point(144, 91)
        Me.txt_DrFilter1.Name = "txt_DrFilter1"
        Me.txt_DrFilter1.Size = New System.Drawing.Size(201, 20)
        Me.txt_DrFilter1.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.txt_DrFilter1, " wird kein Filter gewünscht dann das Textfeld einfach freilassen ")
        Me.txt_DrFilter1.WordWrap = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(651, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 13)
        Me.Label36.TabIndex = 106
        Me.Label36.Text = "0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label36, "Die Anzahl noch zu druckender Seiten")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(392, 17)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 13)
        Me.Label39.TabIndex = 107
        Me.Label39.Text = "[D]"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label39, " Delete/gelöscht")
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(392, 32)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 13)
        Me.Label40.TabIndex = 108
        Me.Label40.Text = "[A]"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label40, " archiviert/gesichert")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(392, 46)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 13)
        Me.Label41.TabIndex = 109
        Me.Label41.Text = "[R]"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label41, "Rename/Umbenannt")
        '
        'txt_DrFilter0
        '
        Me.txt_DrFilter0.Location = New System.Drawing.Point(144, 40)
        Me.txt_DrFilter0.Name = "txt_DrFilter0"
        Me.txt_DrFilter0.Size = New System.Drawing.Size(201, 20)
        Me.txt_DrFilter0.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.txt_DrFilter0, " wird kein Filter gewünscht dann das Textfeld einfach freilassen ")
        Me.txt_DrFilter0.WordWrap = False
        '
        'txt_DrFilter2
        '
        Me.txt_DrFilter2.Location = New System.Drawing.Point(144, 143)
        Me.txt_DrFilter2.Name = "txt_DrFilter2"
        Me.txt_DrFilter2.Size = New System.Drawing.Size(201, 20)
        Me.txt_DrFilter2.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.txt_DrFilter2, " wird kein Filter gewünscht dann das Textfeld einfach freilassen ")
        Me.txt_DrFilter2.WordWrap = False
        '
        'txt_DrFilter3
        '
        Me.txt_DrFilter3.Location = New System.Drawing.Point(144, 197)
        Me.txt_DrFilter3.Name = "txt_DrFilter3"
        Me.txt_DrFilter3.Size = New System.Drawing.Size(201, 20)
        Me.txt_DrFilter3.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.txt_DrFilter3, " wird kein Filter gewünscht dann das Textfeld einfach freilassen ")
        Me.txt_DrFilter3.WordWrap = False
        '
        'But_SetPDF
        '
        Me.But_SetPDF.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.But_SetPDF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.But_SetPDF.Location = New System.Drawing.Point(822, 30)
        Me.But_SetPDF.Name = "But_SetPDF"
        Me.But_SetPDF.Size = New System.Drawing.Size(139, 22)
        Me.But_SetPDF.TabIndex = 59
        Me.But_SetPDF.Text = " Verhalten "
        Me.ToolTip1.SetToolTip(Me.But_SetPDF, " Ermöglicht Einstellungen für das Programmverhalten festzulegen. ")
        Me.But_SetPDF.UseVisualStyleBackColor = False
        '
        'But_TxtRtf
        '
        Me.But_TxtRtf.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_TxtRtf.Location = New System.Drawing.Point(963, 30)
        Me.But_TxtRtf.Name = "But_TxtRtf"
        Me.But_TxtRtf.Size = New System.Drawing.Size(104, 22)
        Me.But_TxtRtf.TabIndex = 60
        Me.But_TxtRtf.Text = "Dateien/Drucker"
        Me.ToolTip1.SetToolTip(Me.But_TxtRtf, " Ermöglicht notwendige Programmpfade und Druckeroptionen festzulegen. ")
        Me.But_TxtRtf.UseVisualStyleBackColor = False
        '
        'But_EMail
        '
        Me.But_EMail.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_EMail.Location = New System.Drawing.Point(1068, 30)
        Me.But_EMail.Name = "But_EMail"
        Me.But_EMail.Size = New System.Drawing.Size(104, 22)
        Me.But_EMail.TabIndex = 62
        Me.But_EMail.Text = "Info/Email"
        Me.ToolTip1.SetToolTip(Me.But_EMail, " Hier können Sie ihren EMail-Account hinterlegen. ")
        Me.But_EMail.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(304, 113)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 15)
        Me.Button3.TabIndex = 72
        Me.Button3.Text = "O"
        Me.ToolTip1.SetToolTip(Me.Button3, " Zeigt das Kennwort in Klarschrift an ")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'txt_Sender
        '
        Me.txt_Sender.Location = New System.Drawing.Point(8, 180)
        Me.txt_Sender.Name = "txt_Sender"
        Me.txt_Sender.Size = New System.Drawing.Size(386, 20)
        Me.txt_Sender.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.txt_Sender, " Geben Sie hier ihre eigene Emailadresse ein ")
        '
        'txt_Port
        '
        Me.txt_Port.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_Port.Location = New System.Drawing.Point(364, 67)
        Me.txt_Port.Name = "txt_Port"
        Me.txt_Port.Size = New System.Drawing.Size(34, 20)
        Me.txt_Port.TabIndex = 65
        Me.txt_Port.Text = "25"
        Me.txt_Port.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txt_Port, " Hier geben Sie bitte die Port-Nr. ein. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "z.B. Strato SMTP-Server " &
        "Port 465")
        '
        'txt_Kennwort
        '
        Me.txt_Kennwort.Location = New System.Drawing.Point(106, 109)
        Me.txt_Kennwort.Name = "txt_Kennwort"
        Me.txt_Kennwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_Kennwort.Size = New System.Drawing.Size(196, 20)
        Me.txt_Kennwort.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.txt_Kennwort, " Hier geben Sie bitte ihr beim Provider hinterlegtes Kennwort ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Ohne di" &
        "eses Kennwort ist kein Emailversand möglich.")
        '
        'txt_Benutzer
        '
        Me.txt_Benutzer.Location = New System.Drawing.Point(106, 87)
        Me.txt_Benutzer.Name = "txt_Benutzer"
        Me.txt_Benutzer.Size = New System.Drawing.Size(196, 20)
        Me.txt_Benutzer.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.txt_Benutzer, " Geben Sie hier ihren Benutzernamen ein welchen Sie bei ihren Provider hinterlege" &
        "n haben ")
        '
        'txt_MailServer
        '
        Me.txt_MailServer.Location = New System.Drawing.Point(106, 65)
        Me.txt_MailServer.Name = "txt_MailServer"
        Me.txt_MailServer.Size = New System.Drawing.Size(196, 20)
        Me.txt_MailServer.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.txt_MailServer, " Geben Sie hier den vom Provider zugewiesenen Mailserver an " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Z.B. Strato Mai" &
        "lServer : smtp.strato.de ")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(383, 47)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 46
        Me.Button7.Text = "Testen"
        Me.ToolTip1.SetToolTip(Me.Button7, " Prüft die Emailfunktion und gibt Ergebis des Funktionstest in Dialogfenster aus ")
        Me.Button7.UseVisualStyleBackColor = False
        '
        'txt_SendTo
        '
        Me.txt_SendTo.Location = New System.Drawing.Point(78, 49)
        Me.txt_SendTo.Multiline = True
        Me.txt_SendTo.Name = "txt_SendTo"
        Me.txt_SendTo.Size = New System.Drawing.Size(304, 20)
        Me.txt_SendTo.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.txt_SendTo, " Geben Sie hier die Empfängeradresse ein ")
        '
        'Txt_Eigenertext
        '
        Me.Txt_Eigenertext.BackColor = System.Drawing.Color.LemonChiffon
        Me.Txt_Eigenertext.HideSelection = False
        Me.Txt_Eigenertext.Location = New System.Drawing.Point(8, 248)
        Me.Txt_Eigenertext.Multiline = True
        Me.Txt_Eigenertext.Name = "Txt_Eigenertext"
        Me.Txt_Eigenertext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Txt_Eigenertext.Size = New System.Drawing.Size(442, 207)
        Me.Txt_Eigenertext.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.Txt_Eigenertext, " Hier können sie ihren eigenen Text hinterlegen welcher mit der EMail versendet w" &
        "ird. ")
        Me.Txt_Eigenertext.Visible = False
        '
        'txt_Nachrichtentext
        '
        Me.txt_Nachrichtentext.Location = New System.Drawing.Point(8, 248)
        Me.txt_Nachrichtentext.Multiline = True
        Me.txt_Nachrichtentext.Name = "txt_Nachrichtentext"
        Me.txt_Nachrichtentext.ReadOnly = True
        Me.txt_Nachrichtentext.Size = New System.Drawing.Size(442, 207)
        Me.txt_Nachrichtentext.TabIndex = 11
        Me.txt_Nachrichtentext.Text = resources.GetString("txt_Nachrichtentext.Text")
        Me.ToolTip1.SetToolTip(Me.txt_Nachrichtentext, resources.GetString("txt_Nachrichtentext.ToolTip"))
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(346, 164)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(102, 23)
        Me.Button12.TabIndex = 71
        Me.Button12.Text = "Manuell drucken"
        Me.ToolTip1.SetToolTip(Me.Button12, " Prüft die Emailfunktion und gibt Ergebis des Funktionstest in Dialogfenster aus ")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'opt_Eigener
        '
        Me.opt_Eigener.AutoSize = True
        Me.opt_Eigener.Location = New System.Drawing.Point(197, 227)
        Me.opt_Eigener.Name = "opt_Eigener"
        Me.opt_Eigener.Size = New System.Drawing.Size(61, 17)
        Me.opt_Eigener.TabIndex = 56
        Me.opt_Eigener.Text = "Eigener"
        Me.ToolTip1.SetToolTip(Me.opt_Eigener, " Es wird ein vom User definierter Nachrichtentext verwendet ")
        Me.opt_Eigener.UseVisualStyleBackColor = True
        '
        'opt_Vorgabe
        '
        Me.opt_Vorgabe.AutoSize = True
        Me.opt_Vorgabe.Checked = True
        Me.opt_Vorgabe.Location = New System.Drawing.Point(105, 227)
        Me.opt_Vorgabe.Name = "opt_Vorgabe"
        Me.opt_Vorgabe.Size = New System.Drawing.Size(83, 17)
        Me.opt_Vorgabe.TabIndex = 55
        Me.opt_Vorgabe.TabStop = True
        Me.opt_Vorgabe.Text = "Automatisch"
        Me.ToolTip1.SetToolTip(Me.opt_Vorgabe, " Es wird ein vordefinierter Nachrichtentext verwendet ")
        Me.opt_Vorgabe.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(392, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(23, 13)
        Me.Label48.TabIndex = 116
        Me.Label48.Text = "[Z]"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label48, "Rename/Umbenannt")
        '
        'txt_Error
        '
        Me.txt_Error.Location = New System.Drawing.Point(12, 130)
        Me.txt_Error.Name = "txt_Error"
        Me.txt_Error.Size = New System.Drawing.Size(409, 20)
        Me.txt_Error.TabIndex = 94
        Me.ToolTip1.SetToolTip(Me.txt_Error, " bestimmen Sie hier den Speicherort zum ablegen der Log-Datei ")
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(424, 131)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(41, 20)
        Me.Button9.TabIndex = 95
        Me.Button9.Text = "...."
        Me.ToolTip1.SetToolTip(Me.Button9, " Wählen sie aus bereits bestehenden Laufwerken und Ordner inwelche fehlerhafte D" &
        "ateiaktionen gespeichert werden ")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(336, 500)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(146, 50)
        Me.Button21.TabIndex = 103
        Me.Button21.Text = "Sofort aktualisieren"
        Me.ToolTip1.SetToolTip(Me.Button21, "  Holt Dokumente sofort aus dem  Inboundordner  und schickt diese zu den Drucker" &
        "n ")
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Chk_TrBlStd
        '
        Me.Chk_TrBlStd.AutoSize = True
        Me.Chk_TrBlStd.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_TrBlStd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TrBlStd.Location = New System.Drawing.Point(428, 43)
        Me.Chk_TrBlStd.Name = "Chk_TrBlStd"
        Me.Chk_TrBlStd.Size = New System.Drawing.Size(15, 14)
        Me.Chk_TrBlStd.TabIndex = 72
        Me.Chk_TrBlStd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Chk_TrBlStd, " Trennblatt nach Druckauftrag ausgeben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Muss sich im Programmordner befi" &
        "nden " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Name :    Ende Dokument.pdf")
        Me.Chk_TrBlStd.UseVisualStyleBackColor = True
        '
        'Chk_TrBl1
        '
        Me.Chk_TrBl1.AutoSize = True
        Me.Chk_TrBl1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_TrBl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TrBl1.Location = New System.Drawing.Point(428, 95)
        Me.Chk_TrBl1.Name = "Chk_TrBl1"
        Me.Chk_TrBl1.Size = New System.Drawing.Size(15, 14)
        Me.Chk_TrBl1.TabIndex = 73
        Me.Chk_TrBl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Chk_TrBl1, " Trennblatt nach Druckauftrag ausgeben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Muss sich im Programmordner befi" &
        "nden " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Name :    Ende Dokument.pdf")
        Me.Chk_TrBl1.UseVisualStyleBackColor = True
        '
        'Chk_TrBl2
        '
        Me.Chk_TrBl2.AutoSize = True
        Me.Chk_TrBl2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_TrBl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TrBl2.Location = New System.Drawing.Point(428, 147)
        Me.Chk_TrBl2.Name = "Chk_TrBl2"
        Me.Chk_TrBl2.Size = New System.Drawing.Size(15, 14)
        Me.Chk_TrBl2.TabIndex = 74
        Me.Chk_TrBl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Chk_TrBl2, " Trennblatt nach Druckauftrag ausgeben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Muss sich im Programmordner befi" &
        "nden " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Name :    Ende Dokument.pdf")
        Me.Chk_TrBl2.UseVisualStyleBackColor = True
        '
        'Chk_TrBl3
        '
        Me.Chk_TrBl3.AutoSize = True
        Me.Chk_TrBl3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_TrBl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk_TrBl3.Location = New System.Drawing.Point(428, 201)
        Me.Chk_TrBl3.Name = "Chk_TrBl3"
        Me.Chk_TrBl3.Size = New System.Drawing.Size(15, 14)
        Me.Chk_TrBl3.TabIndex = 75
        Me.Chk_TrBl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Chk_TrBl3, " Trennblatt nach Druckauftrag ausgeben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Muss sich im Programmordner befi" &
        "nden " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Name :    Ende Dokument.pdf")
        Me.Chk_TrBl3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Location = New System.Drawing.Point(769, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(8, 548)
        Me.Panel1.TabIndex = 34
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 43)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(115, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "Protection - Ordner"
        '
        'OpenPDFFile
        '
        Me.OpenPDFFile.FileName = "*.pdf"
        Me.OpenPDFFile.InitialDirectory = "c:\"
        '
        'Pan_SetPDF
        '
        Me.Pan_SetPDF.Controls.Add(Me.GroupBox5)
        Me.Pan_SetPDF.Controls.Add(Me.GroupBox1)
        Me.Pan_SetPDF.Location = New System.Drawing.Point(782, 67)
        Me.Pan_SetPDF.Name = "Pan_SetPDF"
        Me.Pan_SetPDF.Size = New System.Drawing.Size(486, 451)
        Me.Pan_SetPDF.TabIndex = 58
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.txt_ZeitpunktTagesberichtSenden)
        Me.GroupBox5.Controls.Add(Me.Panel4)
        Me.GroupBox5.Controls.Add(Me.opt_immerTagesbericht)
        Me.GroupBox5.Controls.Add(Me.opt_Sofortversand)
        Me.GroupBox5.Controls.Add(Me.chk_MeldungAnAdmin)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.TextBox7)
        Me.GroupBox5.Controls.Add(Me.Button13)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Button14)
        Me.GroupBox5.Controls.Add(Me.txt_SendTo)
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(5, 242)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(462, 201)
        Me.GroupBox5.TabIndex = 90
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Informations EMails"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(276, 165)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 16)
        Me.Label23.TabIndex = 56
        Me.Label23.Text = "Uhr  senden"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(39, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 70
        Me.Label11.Text = "Admin"
        '
        'txt_ZeitpunktTagesberichtSenden
        '
        Me.txt_ZeitpunktTagesberichtSenden.Location = New System.Drawing.Point(214, 165)
        Me.txt_ZeitpunktTagesberichtSenden.Name = "txt_ZeitpunktTagesberichtSenden"
        Me.txt_ZeitpunktTagesberichtSenden.Size = New System.Drawing.Size(58, 20)
        Me.txt_ZeitpunktTagesberichtSenden.TabIndex = 55
        Me.txt_ZeitpunktTagesberichtSenden.Text = "18:00"
        Me.txt_ZeitpunktTagesberichtSenden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(26, 130)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(416, 4)
        Me.Panel4.TabIndex = 54
        '
        'opt_immerTagesbericht
        '
        Me.opt_immerTagesbericht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_immerTagesbericht.Location = New System.Drawing.Point(62, 165)
        Me.opt_immerTagesbericht.Name = "opt_immerTagesbericht"
        Me.opt_immerTagesbericht.Size = New System.Drawing.Size(150, 20)
        Me.opt_immerTagesbericht.TabIndex = 53
        Me.opt_immerTagesbericht.Text = "immer als Tagesbericht um"
        Me.opt_immerTagesbericht.UseVisualStyleBackColor = True
        '
        'opt_Sofortversand
        '
        Me.opt_Sofortversand.AutoSize = True
        Me.opt_Sofortversand.Checked = True
        Me.opt_Sofortversand.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt_Sofortversand.Location = New System.Drawing.Point(62, 142)
        Me.opt_Sofortversand.Name = "opt_Sofortversand"
        Me.opt_Sofortversand.Size = New System.Drawing.Size(290, 17)
        Me.opt_Sofortversand.TabIndex = 52
        Me.opt_Sofortversand.TabStop = True
        Me.opt_Sofortversand.Text = "sofort Emailbenachrichtigung an alle Empfänger  senden"
        Me.opt_Sofortversand.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 96)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Kopie-Empf.2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Kopie-Empf.1"
        '
        'chk_SendTo
        '
        Me.chk_SendTo.AutoSize = True
        Me.chk_SendTo.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.chk_SendTo.Checked = True
        Me.chk_SendTo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_SendTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_SendTo.Location = New System.Drawing.Point(1803, 377)
        Me.chk_SendTo.Name = "chk_SendTo"
        Me.chk_SendTo.Size = New System.Drawing.Size(237, 17)
        Me.chk_SendTo.TabIndex = 49
        Me.chk_SendTo.Text = "Dokumenteneingang und Dokumentendruck"
        Me.chk_SendTo.UseVisualStyleBackColor = False
        '
        'Pan_Pfade
        '
        Me.Pan_Pfade.Controls.Add(Me.Label50)
        Me.Pan_Pfade.Controls.Add(Me.txt_Error)
        Me.Pan_Pfade.Controls.Add(Me.Button9)
        Me.Pan_Pfade.Controls.Add(Me.GroupBox2)
        Me.Pan_Pfade.Controls.Add(Me.Txt_InboundPfad)
        Me.Pan_Pfade.Controls.Add(Me.Label1)
        Me.Pan_Pfade.Controls.Add(Me.Button5)
        Me.Pan_Pfade.Controls.Add(Me.OPT_AnwendungSumatra)
        Me.Pan_Pfade.Controls.Add(Me.Label6)
        Me.Pan_Pfade.Controls.Add(Me.Button18)
        Me.Pan_Pfade.Controls.Add(Me.Txt_ProtectionPfad)
        Me.Pan_Pfade.Controls.Add(Me.Label3)
        Me.Pan_Pfade.Controls.Add(Me.Txt_TrennVor)
        Me.Pan_Pfade.Controls.Add(Me.Button15)
        Me.Pan_Pfade.Controls.Add(Me.txt_AnwendungSumatra)
        Me.Pan_Pfade.Controls.Add(Me.Button16)
        Me.Pan_Pfade.Location = New System.Drawing.Point(1321, 60)
        Me.Pan_Pfade.Name = "Pan_Pfade"
        Me.Pan_Pfade.Size = New System.Drawing.Size(478, 462)
        Me.Pan_Pfade.TabIndex = 64
        Me.Pan_Pfade.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(12, 116)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 13)
        Me.Label50.TabIndex = 93
        Me.Label50.Text = "Fehler-Ordner"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.txt_Exemplare3)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.txt_Exemplare2)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.txt_Exemplare1)
        Me.GroupBox2.Controls.Add(Me.Chk_TrBl3)
        Me.GroupBox2.Controls.Add(Me.Chk_TrBl2)
        Me.GroupBox2.Controls.Add(Me.Chk_TrBl1)
        Me.GroupBox2.Controls.Add(Me.Chk_TrBlStd)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.txt_Exemplare0)
        Me.GroupBox2.Controls.Add(Me.chk_Drucker0)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.chk_Drucker3)
        Me.GroupBox2.Controls.Add(Me.chk_Drucker2)
        Me.GroupBox2.Controls.Add(Me.chk_Drucker1)
        Me.GroupBox2.Controls.Add(Me.Com_Dr3)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.txt_DrFilter3)
        Me.GroupBox2.Controls.Add(Me.Com_Dr2)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.txt_DrFilter2)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.txt_DrFilter0)
        Me.GroupBox2.Controls.Add(Me.com_Dr1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txt_DrFilter1)
        Me.GroupBox2.Controls.Add(Me.com_Dr0)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(3, 195)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 267)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Druckerausgabe an "
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label55.Location = New System.Drawing.Point(394, 201)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 13)
        Me.Label55.TabIndex = 81
        Me.Label55.Text = "1-99"
        '
        'txt_Exemplare3
        '
        Me.txt_Exemplare3.Location = New System.Drawing.Point(362, 197)
        Me.txt_Exemplare3.Name = "txt_Exemplare3"
        Me.txt_Exemplare3.Size = New System.Drawing.Size(30, 20)
        Me.txt_Exemplare3.TabIndex = 80
        Me.txt_Exemplare3.Tag = "000"
        Me.txt_Exemplare3.Text = "1"
        Me.txt_Exemplare3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label54.Location = New System.Drawing.Point(394, 147)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 13)
        Me.Label54.TabIndex = 79
        Me.Label54.Text = "1-99"
        '
        'txt_Exemplare2
        '
        Me.txt_Exemplare2.Location = New System.Drawing.Point(362, 143)
        Me.txt_Exemplare2.Name = "txt_Exemplare2"
        Me.txt_Exemplare2.Size = New System.Drawing.Size(30, 20)
        Me.txt_Exemplare2.TabIndex = 78
        Me.txt_Exemplare2.Tag = "000"
        Me.txt_Exemplare2.Text = "1"
        Me.txt_Exemplare2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label53.Location = New System.Drawing.Point(394, 95)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 13)
        Me.Label53.TabIndex = 77
        Me.Label53.Text = "1-99"
        '
        'txt_Exemplare1
        '
        Me.txt_Exemplare1.Location = New System.Drawing.Point(362, 91)
        Me.txt_Exemplare1.Name = "txt_Exemplare1"
        Me.txt_Exemplare1.Size = New System.Drawing.Size(30, 20)
        Me.txt_Exemplare1.TabIndex = 76
        Me.txt_Exemplare1.Tag = "000"
        Me.txt_Exemplare1.Text = "1"
        Me.txt_Exemplare1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label52.Location = New System.Drawing.Point(394, 43)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 13)
        Me.Label52.TabIndex = 71
        Me.Label52.Text = "1-99"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(357, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(113, 13)
        Me.Label51.TabIndex = 70
        Me.Label51.Text = "Kopien      TrBl"
        '
        'txt_Exemplare0
        '
        Me.txt_Exemplare0.Location = New System.Drawing.Point(362, 39)
        Me.txt_Exemplare0.Name = "txt_Exemplare0"
        Me.txt_Exemplare0.Size = New System.Drawing.Size(30, 20)
        Me.txt_Exemplare0.TabIndex = 69
        Me.txt_Exemplare0.Tag = "000"
        Me.txt_Exemplare0.Text = "1"
        Me.txt_Exemplare0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk_Drucker0
        '
        Me.chk_Drucker0.AutoSize = True
        Me.chk_Drucker0.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_Drucker0.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Drucker0.Location = New System.Drawing.Point(20, 18)
        Me.chk_Drucker0.Name = "chk_Drucker0"
        Me.chk_Drucker0.Size = New System.Drawing.Size(121, 24)
        Me.chk_Drucker0.TabIndex = 68
        Me.chk_Drucker0.Text = "Standartdrucker"
        Me.chk_Drucker0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Drucker0.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(24, 221)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(436, 40)
        Me.Label45.TabIndex = 67
        Me.Label45.Text = "Filter wird auf dem Dateinamen angewendet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wenn der Filtertext sich im Datei" &
        "namen des Dokumentes wiederfindet so wird das Dokument auf den dafür zugewiesen" &
        "en Drucker ausgegeben." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'chk_Drucker3
        '
        Me.chk_Drucker3.AutoSize = True
        Me.chk_Drucker3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_Drucker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Drucker3.Location = New System.Drawing.Point(70, 179)
        Me.chk_Drucker3.Name = "chk_Drucker3"
        Me.chk_Drucker3.Size = New System.Drawing.Size(73, 17)
        Me.chk_Drucker3.TabIndex = 66
        Me.chk_Drucker3.Text = "Drucker 3"
        Me.chk_Drucker3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Drucker3.UseVisualStyleBackColor = True
        '
        'chk_Drucker2
        '
        Me.chk_Drucker2.AutoSize = True
        Me.chk_Drucker2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_Drucker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Drucker2.Location = New System.Drawing.Point(70, 123)
        Me.chk_Drucker2.Name = "chk_Drucker2"
        Me.chk_Drucker2.Size = New System.Drawing.Size(73, 17)
        Me.chk_Drucker2.TabIndex = 65
        Me.chk_Drucker2.Text = "Drucker 2"
        Me.chk_Drucker2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Drucker2.UseVisualStyleBackColor = True
        '
        'chk_Drucker1
        '
        Me.chk_Drucker1.AutoSize = True
        Me.chk_Drucker1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_Drucker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_Drucker1.Location = New System.Drawing.Point(69, 72)
        Me.chk_Drucker1.Name = "chk_Drucker1"
        Me.chk_Drucker1.Size = New System.Drawing.Size(73, 17)
        Me.chk_Drucker1.TabIndex = 64
        Me.chk_Drucker1.Text = "Drucker 1"
        Me.chk_Drucker1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_Drucker1.UseVisualStyleBackColor = True
        '
        'Com_Dr3
        '
        Me.Com_Dr3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_Dr3.FormattingEnabled = True
        Me.Com_Dr3.Location = New System.Drawing.Point(144, 175)
        Me.Com_Dr3.Name = "Com_Dr3"
        Me.Com_Dr3.Size = New System.Drawing.Size(264, 21)
        Me.Com_Dr3.TabIndex = 59
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(72, 201)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(68, 13)
        Me.Label44.TabIndex = 58
        Me.Label44.Text = "Filter 3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Com_Dr2
        '
        Me.Com_Dr2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Com_Dr2.FormattingEnabled = True
        Me.Com_Dr2.Location = New System.Drawing.Point(144, 121)
        Me.Com_Dr2.Name = "Com_Dr2"
        Me.Com_Dr2.Size = New System.Drawing.Size(264, 21)
        Me.Com_Dr2.TabIndex = 55
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(72, 147)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(68, 13)
        Me.Label43.TabIndex = 54
        Me.Label43.Text = "Filter 2"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(70, 44)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(68, 13)
        Me.Label42.TabIndex = 51
        Me.Label42.Text = "Filter"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'com_Dr1
        '
        Me.com_Dr1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.com_Dr1.FormattingEnabled = True
        Me.com_Dr1.Location = New System.Drawing.Point(144, 69)
        Me.com_Dr1.Name = "com_Dr1"
        Me.com_Dr1.Size = New System.Drawing.Size(264, 21)
        Me.com_Dr1.TabIndex = 49
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(72, 95)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Filter 1"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'com_Dr0
        '
        Me.com_Dr0.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.com_Dr0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.com_Dr0.Enabled = False
        Me.com_Dr0.FormattingEnabled = True
        Me.com_Dr0.Location = New System.Drawing.Point(144, 18)
        Me.com_Dr0.Name = "com_Dr0"
        Me.com_Dr0.Size = New System.Drawing.Size(201, 21)
        Me.com_Dr0.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Inbound - Ordner"
        '
        'OPT_AnwendungSumatra
        '
        Me.OPT_AnwendungSumatra.AutoSize = True
        Me.OPT_AnwendungSumatra.Checked = True
        Me.OPT_AnwendungSumatra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPT_AnwendungSumatra.Location = New System.Drawing.Point(11, 153)
        Me.OPT_AnwendungSumatra.Name = "OPT_AnwendungSumatra"
        Me.OPT_AnwendungSumatra.Size = New System.Drawing.Size(91, 17)
        Me.OPT_AnwendungSumatra.TabIndex = 89
        Me.OPT_AnwendungSumatra.TabStop = True
        Me.OPT_AnwendungSumatra.Text = "Anwendung"
        Me.OPT_AnwendungSumatra.UseVisualStyleBackColor = True
        '
        'Pan_EMail
        '
        Me.Pan_EMail.Controls.Add(Me.Button3)
        Me.Pan_EMail.Controls.Add(Me.Label10)
        Me.Pan_EMail.Controls.Add(Me.txt_Sender)
        Me.Pan_EMail.Controls.Add(Me.txt_Betreff)
        Me.Pan_EMail.Controls.Add(Me.Label34)
        Me.Pan_EMail.Controls.Add(Me.txt_Port)
        Me.Pan_EMail.Controls.Add(Me.Label33)
        Me.Pan_EMail.Controls.Add(Me.Label32)
        Me.Pan_EMail.Controls.Add(Me.txt_Kennwort)
        Me.Pan_EMail.Controls.Add(Me.Label31)
        Me.Pan_EMail.Controls.Add(Me.txt_Benutzer)
        Me.Pan_EMail.Controls.Add(Me.Label15)
        Me.Pan_EMail.Controls.Add(Me.txt_MailServer)
        Me.Pan_EMail.Controls.Add(Me.Label14)
        Me.Pan_EMail.Controls.Add(Me.opt_Eigener)
        Me.Pan_EMail.Controls.Add(Me.opt_Vorgabe)
        Me.Pan_EMail.Controls.Add(Me.PictureBox2)
        Me.Pan_EMail.Controls.Add(Me.Label16)
        Me.Pan_EMail.Controls.Add(Me.txt_Nachrichtentext)
        Me.Pan_EMail.Controls.Add(Me.Txt_Eigenertext)
        Me.Pan_EMail.Location = New System.Drawing.Point(1294, 48)
        Me.Pan_EMail.Name = "Pan_EMail"
        Me.Pan_EMail.Size = New System.Drawing.Size(464, 460)
        Me.Pan_EMail.TabIndex = 36
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(143, 13)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "Absender Email-Adresse"
        '
        'txt_Betreff
        '
        Me.txt_Betreff.Location = New System.Drawing.Point(106, 131)
        Me.txt_Betreff.Name = "txt_Betreff"
        Me.txt_Betreff.Size = New System.Drawing.Size(342, 20)
        Me.txt_Betreff.TabIndex = 67
        Me.txt_Betreff.Text = "PDF-Eingangsmeldung"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(17, 133)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 13)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "Betreff  : "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(328, 69)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 13)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Port :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(166, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(126, 13)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "Email-Kontoinformationen"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(16, 111)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(61, 13)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "Kennwort : "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 13)
        Me.Label15.TabIndex = 59
        Me.Label15.Text = "Benutzername :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(77, 13)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "SMTP-Server :"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(106, 16)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(44, 38)
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 230)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(97, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "Nachrichtentext"
        '
        'AutoBlinker
        '
        Me.AutoBlinker.BackColor = System.Drawing.Color.DarkRed
        Me.AutoBlinker.Location = New System.Drawing.Point(142, 10)
        Me.AutoBlinker.Name = "AutoBlinker"
        Me.AutoBlinker.Size = New System.Drawing.Size(26, 40)
        Me.AutoBlinker.TabIndex = 74
        '
        'Blinker
        '
        Me.Blinker.Interval = 500
        Me.Blinker.Tag = "alle halbe Sekunde"
        '
        'IntervalTXTRTF
        '
        Me.IntervalTXTRTF.Interval = 60000
        Me.IntervalTXTRTF.Tag = "alle 60 Sekunden"
        '
        'IntervallEMail
        '
        Me.IntervallEMail.Interval = 60000
        Me.IntervallEMail.Tag = "alle 60 Sekunden"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = " "
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button1.Location = New System.Drawing.Point(18, 57)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(714, 24)
        Me.Button1.TabIndex = 75
        Me.Button1.Text = "H I S T O R I E"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Pan_Zip
        '
        Me.Pan_Zip.Controls.Add(Me.Label19)
        Me.Pan_Zip.Controls.Add(Me.Button19)
        Me.Pan_Zip.Controls.Add(Me.TextBox9)
        Me.Pan_Zip.Controls.Add(Me.Label20)
        Me.Pan_Zip.Controls.Add(Me.TextBox10)
        Me.Pan_Zip.Controls.Add(Me.Button20)
        Me.Pan_Zip.Controls.Add(Me.TextBox11)
        Me.Pan_Zip.Controls.Add(Me.Button22)
        Me.Pan_Zip.Location = New System.Drawing.Point(1270, 46)
        Me.Pan_Zip.Name = "Pan_Zip"
        Me.Pan_Zip.Size = New System.Drawing.Size(478, 204)
        Me.Pan_Zip.TabIndex = 78
        Me.Pan_Zip.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "Zippen"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(11, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "ZIP - Pfad"
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.LemonChiffon
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(423, 132)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(41, 20)
        Me.Button22.TabIndex = 51
        Me.Button22.Text = "...."
        Me.Button22.UseVisualStyleBackColor = False
        '
        'But_Zippen
        '
        Me.But_Zippen.BackColor = System.Drawing.Color.LightSteelBlue
        Me.But_Zippen.Location = New System.Drawing.Point(1172, 30)
        Me.But_Zippen.Name = "But_Zippen"
        Me.But_Zippen.Size = New System.Drawing.Size(104, 22)
        Me.But_Zippen.TabIndex = 79
        Me.But_Zippen.Text = "Zippen"
        Me.But_Zippen.UseVisualStyleBackColor = False
        Me.But_Zippen.Visible = False
        '
        'txt_Aktionsliste
        '
        Me.txt_Aktionsliste.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txt_Aktionsliste.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Aktionsliste.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Aktionsliste.Location = New System.Drawing.Point(18, 82)
        Me.txt_Aktionsliste.Multiline = True
        Me.txt_Aktionsliste.Name = "txt_Aktionsliste"
        Me.txt_Aktionsliste.ReadOnly = True
        Me.txt_Aktionsliste.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_Aktionsliste.ShortcutsEnabled = False
        Me.txt_Aktionsliste.Size = New System.Drawing.Size(712, 332)
        Me.txt_Aktionsliste.TabIndex = 80
        Me.txt_Aktionsliste.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label47)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Lab_Druckerfehler)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Lab_ZaehlerGedruckt)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupBox3.Location = New System.Drawing.Point(17, 416)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(712, 80)
        Me.GroupBox3.TabIndex = 96
        Me.GroupBox3.TabStop = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(183, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(202, 13)
        Me.Label49.TabIndex = 115
        Me.Label49.Text = "Dokument wurde komprimiert gespeichert"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label47.Location = New System.Drawing.Point(64, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(32, 13)
        Me.Label47.TabIndex = 114
        Me.Label47.Text = "Info's"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(31, 40)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(99, 38)
        Me.Label46.TabIndex = 113
        Me.Label46.Text = "00:00"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Location = New System.Drawing.Point(534, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 13)
        Me.Label21.TabIndex = 112
        Me.Label21.Text = "Druck"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkGray
        Me.Panel3.Location = New System.Drawing.Point(427, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(4, 70)
        Me.Panel3.TabIndex = 111
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(168, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(4, 70)
        Me.Panel2.TabIndex = 110
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(513, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(144, 13)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "noch zu druckende Seiten  : "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(183, 46)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(212, 13)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "Umbenannt da Dateiname bereits existierte "
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(7, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(77, 13)
        Me.Label29.TabIndex = 101
        Me.Label29.Text = "ZIP-Funktion : "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Location = New System.Drawing.Point(262, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 13)
        Me.Label24.TabIndex = 98
        Me.Label24.Text = "Legende"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(559, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(94, 13)
        Me.Label25.TabIndex = 97
        Me.Label25.Text = "gedruckte Seiten :"
        Me.Label25.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(439, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(218, 13)
        Me.Label17.TabIndex = 94
        Me.Label17.Text = "  bisher gesamt übergebene Druckaufträge : "
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(486, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(171, 13)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "Druckaufträge In Warteschlange :"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(598, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(44, 32)
        Me.PictureBox3.TabIndex = 97
        Me.PictureBox3.TabStop = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label37.Location = New System.Drawing.Point(644, 16)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 32)
        Me.Label37.TabIndex = 99
        Me.Label37.Text = "Copyright ©2018 by D.Fenvazo"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'timer_Tagesbericht
        '
        Me.timer_Tagesbericht.Interval = 30000
        Me.timer_Tagesbericht.Tag = "alle 30 Sekunden"
        '
        'KompletterTagesbericht
        '
        Me.KompletterTagesbericht.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KompletterTagesbericht.Location = New System.Drawing.Point(1298, 10)
        Me.KompletterTagesbericht.Multiline = True
        Me.KompletterTagesbericht.Name = "KompletterTagesbericht"
        Me.KompletterTagesbericht.Size = New System.Drawing.Size(100, 20)
        Me.KompletterTagesbericht.TabIndex = 100
        Me.KompletterTagesbericht.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnsichtToolStripMenuItem, Me.EmailToolStripMenuItem, Me.AktionenToolStripMenuItem, Me.AktionenToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.ToolStripMenuItem5, Me.BeendenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.ShowItemToolTips = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(140, 126)
        '
        'AnsichtToolStripMenuItem
        '
        Me.AnsichtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.ToolStripMenuItem4, Me.HistoryLoeschenToolStripMenuItem})
        Me.AnsichtToolStripMenuItem.Name = "AnsichtToolStripMenuItem"
        Me.AnsichtToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.AnsichtToolStripMenuItem.Text = "Ansicht"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        Me.NormalToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.NormalToolStripMenuItem.Text = "Wiederherstellen"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(162, 6)
        '
        'HistoryLoeschenToolStripMenuItem
        '
        Me.HistoryLoeschenToolStripMenuItem.Name = "HistoryLoeschenToolStripMenuItem"
        Me.HistoryLoeschenToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.HistoryLoeschenToolStripMenuItem.Text = "Historie loeschen"
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeldungenSofortVersendenToolStripMenuItem, Me.KeineToolStripMenuItem, Me.SofortToolStripMenuItem, Me.MalTäglichToolStripMenuItem, Me.ToolStripMenuItem3, Me.EmailTextvorgabeToolStripMenuItem, Me.EmailEigentextToolStripMenuItem})
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.EmailToolStripMenuItem.Text = "Emailmeldungen"
        '
        'MeldungenSofortVersendenToolStripMenuItem
        '
        Me.MeldungenSofortVersendenToolStripMenuItem.Name = "MeldungenSofortVersendenToolStripMenuItem"
        Me.MeldungenSofortVersendenToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MeldungenSofortVersendenToolStripMenuItem.Text = "Ja, Eingaenge melden"
        '
        'KeineToolStripMenuItem
        '
        Me.KeineToolStripMenuItem.Name = "KeineToolStripMenuItem"
        Me.KeineToolStripMenuItem.Size = New System.Drawing.Size(230, 6)
        '
        'SofortToolStripMenuItem
        '
        Me.SofortToolStripMenuItem.Name = "SofortToolStripMenuItem"
        Me.SofortToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.SofortToolStripMenuItem.Text = "alle sofort"
        '
        'MalTäglichToolStripMenuItem
        '
        Me.MalTäglichToolStripMenuItem.Name = "MalTäglichToolStripMenuItem"
        Me.MalTäglichToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.MalTäglichToolStripMenuItem.Text = "Tagesbericht"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(230, 6)
        '
        'EmailTextvorgabeToolStripMenuItem
        '
        Me.EmailTextvorgabeToolStripMenuItem.Name = "EmailTextvorgabeToolStripMenuItem"
        Me.EmailTextvorgabeToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.EmailTextvorgabeToolStripMenuItem.Text = "Email-Textvorgabe verwenden"
        '
        'EmailEigentextToolStripMenuItem
        '
        Me.EmailEigentextToolStripMenuItem.Name = "EmailEigentextToolStripMenuItem"
        Me.EmailEigentextToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.EmailEigentextToolStripMenuItem.Text = "Email-Eigentext verwenden"
        '
        'AktionenToolStripMenuItem
        '
        Me.AktionenToolStripMenuItem.Name = "AktionenToolStripMenuItem"
        Me.AktionenToolStripMenuItem.Size = New System.Drawing.Size(136, 6)
        '
        'AktionenToolStripMenuItem1
        '
        Me.AktionenToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutostartToolStripMenuItem, Me.ToolStripMenuItem2, Me.ArchivierenToolStripMenuItem, Me.LöschenErlaubenToolStripMenuItem, Me.ZippenToolStripMenuItem, Me.ToolStripMenuItem6, Me.NurVersendennichtDruckenToolStripMenuItem})
        Me.AktionenToolStripMenuItem1.Name = "AktionenToolStripMenuItem1"
        Me.AktionenToolStripMenuItem1.Size = New System.Drawing.Size(139, 22)
        Me.AktionenToolStripMenuItem1.Text = "Aktionen"
        '
        'AutostartToolStripMenuItem
        '
        Me.AutostartToolStripMenuItem.Name = "AutostartToolStripMenuItem"
        Me.AutostartToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.AutostartToolStripMenuItem.Text = "Autostart"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(326, 6)
        '
        'ArchivierenToolStripMenuItem
        '
        Me.ArchivierenToolStripMenuItem.Name = "ArchivierenToolStripMenuItem"
        Me.ArchivierenToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.ArchivierenToolStripMenuItem.Text = "archivieren"
        '
        'LöschenErlaubenToolStripMenuItem
        '
        Me.LöschenErlaubenToolStripMenuItem.Name = "LöschenErlaubenToolStripMenuItem"
        Me.LöschenErlaubenToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.LöschenErlaubenToolStripMenuItem.Text = "löschen erlauben"
        '
        'ZippenToolStripMenuItem
        '
        Me.ZippenToolStripMenuItem.Name = "ZippenToolStripMenuItem"
        Me.ZippenToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.ZippenToolStripMenuItem.Text = "zippen"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(326, 6)
        '
        'NurVersendennichtDruckenToolStripMenuItem
        '
        Me.NurVersendennichtDruckenToolStripMenuItem.Enabled = False
        Me.NurVersendennichtDruckenToolStripMenuItem.Name = "NurVersendennichtDruckenToolStripMenuItem"
        Me.NurVersendennichtDruckenToolStripMenuItem.Size = New System.Drawing.Size(329, 22)
        Me.NurVersendennichtDruckenToolStripMenuItem.Text = "PDF Eingaenge per Email melden -nicht drucken"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeliebigePDFAnzeigenToolStripMenuItem, Me.ToolStripMenuItem7, Me.SuchenImArchivOrdnerToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'BeliebigePDFAnzeigenToolStripMenuItem
        '
        Me.BeliebigePDFAnzeigenToolStripMenuItem.Name = "BeliebigePDFAnzeigenToolStripMenuItem"
        Me.BeliebigePDFAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.BeliebigePDFAnzeigenToolStripMenuItem.Text = "Beliebige PDF anzeigen"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(206, 6)
        '
        'SuchenImArchivOrdnerToolStripMenuItem
        '
        Me.SuchenImArchivOrdnerToolStripMenuItem.Name = "SuchenImArchivOrdnerToolStripMenuItem"
        Me.SuchenImArchivOrdnerToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.SuchenImArchivOrdnerToolStripMenuItem.Text = "Suchen im Archiv-Ordner"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(136, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(139, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'DocumentViewer2
        '
        Me.DocumentViewer2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.DocumentViewer2.BorderWidth = 10
        Me.DocumentViewer2.CurrentPage = 0
        Me.DocumentViewer2.HScrollBar.LargeChange = 40
        Me.DocumentViewer2.HScrollBar.SmallChange = 20
        Me.DocumentViewer2.HScrollBar.Value = 0
        Me.DocumentViewer2.HScrollBar.Visibility = Gnostice.Documents.Controls.WinForms.ScrollBarVisibility.AsRequired
        Me.DocumentViewer2.Location = New System.Drawing.Point(782, 524)
        Me.DocumentViewer2.MouseMode = Gnostice.DOM.CursorPreferences.DocumentViewer
        Me.DocumentViewer2.Name = "DocumentViewer2"
        Me.DocumentViewer2.NavigationPane.ActivePage = Nothing
        Me.DocumentViewer2.NavigationPane.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewer2.NavigationPane.Name = ""
        Me.DocumentViewer2.NavigationPane.TabIndex = 0
        Me.DocumentViewer2.NavigationPane.Visibility = Gnostice.Documents.Controls.WinForms.Visibility.Show
        Me.DocumentViewer2.NavigationPane.WidthPercentage = 20
        Me.DocumentViewer2.PageLayout = Nothing
        Me.DocumentViewer2.PageRotation = Gnostice.Documents.Controls.WinForms.RotationAngle.Clockwise0
        Me.DocumentViewer2.Preferences.Cursor = Gnostice.DOM.CursorPreferences.Browse
        SpreadSheetFormatterSettings1.FormattingMode = Gnostice.DOM.FormattingMode.DesignOrientedModel
        SpreadSheetFormatterSettings1.PageOrder = Gnostice.Documents.Spreadsheet.LayoutDirection.LeftToRightThenDown
        PageSettings1.Height = 11.6929!
        Margins1.Bottom = 1!
        Margins1.Footer = 0!
        Margins1.Header = 0!
        Margins1.Left = 1!
        Margins1.Right = 1!
        Margins1.Top = 1!
        PageSettings1.Margin = Margins1
        PageSettings1.Orientation = Gnostice.Graphics.Orientation.Portrait
        PageSettings1.PageSize = Gnostice.Documents.PageSize.A4
        PageSettings1.Width = 8.2677!
        SpreadSheetFormatterSettings1.PageSettings = PageSettings1
        SheetOptions1.Print = False
        SheetOptions1.View = True
        SpreadSheetFormatterSettings1.ShowGridlines = SheetOptions1
        SheetOptions2.Print = False
        SheetOptions2.View = True
        SpreadSheetFormatterSettings1.ShowHeadings = SheetOptions2
        FormatterSettings1.SpreadSheet = SpreadSheetFormatterSettings1
        TXTFormatterSettings1.Font = New System.Drawing.Font("Calibri", 12.0!)
        PageSettings2.Height = 11.6929!
        Margins2.Bottom = 1!
        Margins2.Footer = 0!
        Margins2.Header = 0!
        Margins2.Left = 1!
        Margins2.Right = 1!
        Margins2.Top = 1!
        PageSettings2.Margin = Margins2
        PageSettings2.Orientation = Gnostice.Graphics.Orientation.Portrait
        PageSettings2.PageSize = Gnostice.Documents.PageSize.A4
        PageSettings2.Width = 8.2677!
        TXTFormatterSettings1.PageSettings = PageSettings2
        FormatterSettings1.TXT = TXTFormatterSettings1
        Me.DocumentViewer2.Preferences.FormatterSettings = FormatterSettings1
        Me.DocumentViewer2.Preferences.KeyNavigation = True
        ImageRenderingSettings1.CompositingMode = Gnostice.Graphics.CompositingMode.SourceOver
        ImageRenderingSettings1.CompositingQuality = Gnostice.Graphics.CompositingQuality.[Default]
        ImageRenderingSettings1.InterpolationMode = Gnostice.Graphics.InterpolationMode.NearestNeighbor
        ImageRenderingSettings1.PixelOffsetMode = Gnostice.Graphics.PixelOffsetMode.HighQuality
        RenderingSettings1.Image = ImageRenderingSettings1
        LineArtRenderingSettings1.SmoothingMode = Gnostice.Graphics.SmoothingMode.AntiAlias
        RenderingSettings1.LineArt = LineArtRenderingSettings1
        ResolutionSettings1.DpiX = 96!
        ResolutionSettings1.DpiY = 96!
        ResolutionSettings1.ResolutionMode = Gnostice.Graphics.ResolutionMode.Fixed
        RenderingSettings1.Resolution = ResolutionSettings1
        TextRenderingSettings1.TextContrast = 3
        TextRenderingSettings1.TextRenderingHint = Gnostice.Graphics.TextRenderingHint.AntiAlias
        RenderingSettings1.Text = TextRenderingSettings1
        Me.DocumentViewer2.Preferences.RenderingSettings = RenderingSettings1
        Me.DocumentViewer2.Preferences.Units = Gnostice.Graphics.MeasurementUnit.Points
        Me.DocumentViewer2.Size = New System.Drawing.Size(146, 28)
        Me.DocumentViewer2.TabIndex = 101
        Me.DocumentViewer2.Visible = False
        Me.DocumentViewer2.VScrollBar.LargeChange = 40
        Me.DocumentViewer2.VScrollBar.SmallChange = 20
        Me.DocumentViewer2.VScrollBar.Value = 0
        Me.DocumentViewer2.VScrollBar.Visibility = Gnostice.Documents.Controls.WinForms.ScrollBarVisibility.AsRequired
        Me.DocumentViewer2.Zoom.ZoomMode = Gnostice.Documents.Controls.WinForms.ZoomMode.ActualSize
        Me.DocumentViewer2.Zoom.ZoomPercent = 100.0R
        '
        'lab_SeitenzahlViewer
        '
        Me.lab_SeitenzahlViewer.AutoSize = True
        Me.lab_SeitenzahlViewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lab_SeitenzahlViewer.Location = New System.Drawing.Point(874, 532)
        Me.lab_SeitenzahlViewer.Name = "lab_SeitenzahlViewer"
        Me.lab_SeitenzahlViewer.Size = New System.Drawing.Size(36, 13)
        Me.lab_SeitenzahlViewer.TabIndex = 102
        Me.lab_SeitenzahlViewer.Text = "Admin"
        Me.lab_SeitenzahlViewer.Visible = False
        '
        'StatusBlattText
        '
        Me.StatusBlattText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusBlattText.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBlattText.Location = New System.Drawing.Point(1808, 418)
        Me.StatusBlattText.Multiline = True
        Me.StatusBlattText.Name = "StatusBlattText"
        Me.StatusBlattText.Size = New System.Drawing.Size(40, 34)
        Me.StatusBlattText.TabIndex = 104
        Me.StatusBlattText.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "STARTSEITE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hie" &
    "r begint ein neues Dokument" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ""
        Me.StatusBlattText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StatusBlattText.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(737, 578)
        Me.Controls.Add(Me.StatusBlattText)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.lab_SeitenzahlViewer)
        Me.Controls.Add(Me.DocumentViewer2)
        Me.Controls.Add(Me.Pan_Pfade)
        Me.Controls.Add(Me.Pan_EMail)
        Me.Controls.Add(Me.Pan_Zip)
        Me.Controls.Add(Me.KompletterTagesbericht)
        Me.Controls.Add(Me.Pan_SetPDF)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.chk_DateiZugriffsFehler)
        Me.Controls.Add(Me.chk_ProgrammFehler)
        Me.Controls.Add(Me.chk_DateiFehler)
        Me.Controls.Add(Me.txt_Aktionsliste)
        Me.Controls.Add(Me.But_Zippen)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AutoBlinker)
        Me.Controls.Add(Me.But_EMail)
        Me.Controls.Add(Me.But_TxtRtf)
        Me.Controls.Add(Me.But_SetPDF)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chk_SendTo)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PDF XTools Butler V0.5"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Pan_SetPDF.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Pan_Pfade.ResumeLayout(False)
        Me.Pan_Pfade.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Pan_EMail.ResumeLayout(False)
        Me.Pan_EMail.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pan_Zip.ResumeLayout(False)
        Me.Pan_Zip.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
