' PDF anzeigen, Archiv durchsuchen, Beenden, Systemtray.
Public Class BedienungTests

    <Fact>
    Public Sub PdfAnzeigenStartetDenViewerMitDerGewaehltenDatei()
        Dim Form = Starte()
        Dim Ordner As String = NeuerOrdner()
        Form.txt_AnwendungSumatra.Text = Rekorder(Ordner)
        Dim Datei As String = Path.Combine(Ordner, "ansehen.pdf")
        LegePdfAb(Datei)
        Form.OpenPDFFile.FileName = Datei
        ' Button4 and the tray entry each hand the file chosen in OpenPDFFile to the viewer, so
        ' the protocol holds the path twice, one line per call.
        Form.Button4.PerformClick()
        Form.BeliebigePDFAnzeigenToolStripMenuItem.PerformClick()
        Assert.True(Warte(Function() Protokoll(Ordner) = Datei & vbLf & Datei & vbLf))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub ArchivsucheOeffnetImProtectionOrdner()
        Dim Form = Starte()
        Dim Ordner As String = Einrichten(Form)
        Form.txt_AnwendungSumatra.Text = Rekorder(Ordner)
        Directory.CreateDirectory(Form.Txt_ProtectionPfad.Text)
        Dim Datei As String = Path.Combine(Form.Txt_ProtectionPfad.Text, "alt.pdf")
        LegePdfAb(Datei)
        Form.OpenFileDialog1.FileName = Datei
        Form.SuchenImArchivOrdnerToolStripMenuItem.PerformClick()
        ' The archive search dialog must start in the protection folder, and the picked file
        ' reaches the viewer exactly once.
        Assert.Equal(Form.Txt_ProtectionPfad.Text, Form.OpenFileDialog1.InitialDirectory)
        Assert.True(Warte(Function() Protokoll(Ordner) = Datei & vbLf))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub BeendenFragtVorher()
        Dim Form = Starte()
        ' Antwort is the answer to the Beenden question. No keeps the form alive; Yes, given
        ' through the tray menu, must dispose it.
        Antwort = DialogResult.No
        Form.Button2.PerformClick()
        Assert.False(Form.IsDisposed)
        Assert.Contains("Beenden", Dialoge)
        Antwort = DialogResult.Yes
        Form.BeendenToolStripMenuItem.PerformClick()
        Assert.True(Form.IsDisposed)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub TraySchalterSpiegelnIhreEinstellungen()
        Dim Form = Starte()
        Dim Paare As New Dictionary(Of ToolStripMenuItem, Object) From {
            {Form.MeldungenSofortVersendenToolStripMenuItem, Form.chk_MeldungAnAdmin}, {Form.SofortToolStripMenuItem, Form.opt_Sofortversand},
            {Form.MalTäglichToolStripMenuItem, Form.opt_immerTagesbericht}, {Form.EmailTextvorgabeToolStripMenuItem, Form.opt_Vorgabe},
            {Form.EmailEigentextToolStripMenuItem, Form.opt_Eigener}, {Form.AutostartToolStripMenuItem, Form.Chk_Startautomatik},
            {Form.ArchivierenToolStripMenuItem, Form.chk_Archivieren}, {Form.LöschenErlaubenToolStripMenuItem, Form.chk_Schreibschutz},
            {Form.ZippenToolStripMenuItem, Form.chk_EsSollGezipptWerden}}
        For Each Paar In Paare
            Dim Vorher As Boolean = Paar.Value.Checked
            Paar.Key.PerformClick()
            ' A radio button only turns on when clicked, while a check box flips. Either way, the
            ' tray entry must then match its control.
            Assert.Equal(TypeOf Paar.Value Is RadioButton OrElse Not Vorher, CBool(Paar.Value.Checked))
            Assert.Equal(CBool(Paar.Value.Checked), Paar.Key.Checked)
        Next

        ' These controls are changed without the menu, so showing the context menu must bring
        ' every entry back in line with its control.
        Form.chk_Archivieren.Checked = Not Form.chk_Archivieren.Checked
        Form.opt_Sofortversand.Checked = True
        Form.ContextMenuStrip1.Show(Form, Drawing.Point.Empty)
        For Each Paar In Paare
            Assert.Equal(CBool(Paar.Value.Checked), Paar.Key.Checked)
        Next
        Form.ContextMenuStrip1.Close()
        Beende(Form)
    End Sub

    <Fact>
    Public Sub SystemtrayVerbirgtUndHoltZurueckUndLoeschtHistorie()
        Dim Form = Starte()
        ' With Chk_Systemtray on, minimizing hides the form, and the tray entry Normal shows it
        ' again in normal window state.
        Form.Chk_Systemtray.Checked = True
        Form.WindowState = FormWindowState.Minimized
        Assert.True(Warte(Function() Not Form.Visible))
        Form.NormalToolStripMenuItem.PerformClick()
        Assert.True(Warte(Function() Form.Visible AndAlso Form.WindowState = FormWindowState.Normal))
        ' Clearing the history empties both the history file and the action list.
        Form.HistoryLoeschenToolStripMenuItem.PerformClick()
        Assert.Equal("", File.ReadAllText(Historiendatei))
        Assert.Equal("", Form.txt_Aktionsliste.Text)
        Beende(Form)
    End Sub
End Class
