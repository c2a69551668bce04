' Einstellungsbereich, Speichern, Automatik, Sofort holen, Drucken, Aufräumen.
Public Class AblaufTests

    <Fact>
    Public Sub EinstellungsbereichSeitenUndKennwort()
        Dim Form = Starte()
        ' Button8 toggles the settings area. The first click widens the form to 1280, and the
        ' second click below narrows it back to 766.
        Form.Button8.PerformClick()
        Assert.Equal(1280, Form.Width)
        ' The page buttons show one settings panel at a time, so each click checks that the new
        ' panel is shown and the previous one is hidden.
        Form.But_TxtRtf.PerformClick()
        Assert.True(Form.Pan_Pfade.Visible)
        Assert.False(Form.Pan_SetPDF.Visible)
        Form.But_EMail.PerformClick()
        Assert.True(Form.Pan_EMail.Visible)
        Assert.False(Form.Pan_Pfade.Visible)
        ' A PasswordChar of ChrW(0) means the password box no longer masks its characters.
        Form.Button3.PerformClick()
        Assert.Equal(ChrW(0), Form.txt_Kennwort.PasswordChar)
        Form.Button8.PerformClick()
        Assert.Equal(766, Form.Width)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub SpeichernSchreibtEinstellungenUndUebernimmtSie()
        Dim Form = Starte()
        Form.RadioButton1.Checked = True
        Form.txt_IntervalInbound.Text = "3"
        Form.TextBox8.Text = "kopie@firma.de"
        Form.opt_Eigener.Checked = True
        Form.Txt_Eigenertext.Text = "Eigener Text"
        ' The interval field is in minutes, so 3 becomes a timer interval of 3 * 60000 = 180000
        ' ms. The own mail text is written to Eigener.txt, while the other values go to the INI
        ' file.
        Form.Button11.PerformClick()
        Assert.Equal(3 * 60000, Form.PruefInterval.Interval)
        Dim Ini As String = File.ReadAllText(IniDatei)
        Assert.Contains("txt_IntervalInbound=3", Ini)
        Assert.Contains("EMailAdr2=kopie@firma.de", Ini)
        Assert.Contains("opt_Eigener=True", Ini)
        Assert.Equal("Eigener Text", File.ReadAllText(Path.Combine(Programmordner, "Eigener.txt")))
        Assert.Contains("Einstellungen gespeichert", Form.txt_Aktionsliste.Text)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub AutomatikStartetMitDemProgrammUndHoltPdfs()
        Dim Form = Starte()
        Form.Chk_Startautomatik.Checked = True
        Form.Button11.PerformClick()
        Beende(Form, Behalten:=True)

        ' The second start with Neu:=False must find the saved automatic mode: no Info dialog,
        ' both timers running, and an interval of 15 * 60000 = 900000 ms.
        Form = Starte(Neu:=False)
        Assert.DoesNotContain("Info", Dialoge)
        Assert.True(Form.PruefInterval.Enabled)
        Assert.True(Form.Blinker.Enabled)
        Assert.Equal(15 * 60000, Form.PruefInterval.Interval)
        Einrichten(Form)
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "a.pdf"))
        ' Shortening the interval to 100 ms makes the timer fire quickly, so the wait only has to
        ' cover the move into the protection folder.
        Form.PruefInterval.Interval = 100
        Assert.True(Warte(Function() File.Exists(Path.Combine(Form.Txt_ProtectionPfad.Text, "a.pdf"))))
        ' Switching to RadioButton2 must stop both timers again.
        Form.RadioButton2.Checked = True
        Assert.False(Form.PruefInterval.Enabled)
        Assert.False(Form.Blinker.Enabled)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub UngueltigesIntervalWirdNichtUebernommen()
        Dim Form = Starte()
        ' 0 is not accepted as an interval, so the timer keeps 10000 ms and the status text
        ' reports that the value was not taken.
        Form.txt_IntervalInbound.Text = "0"
        Form.RadioButton1.Checked = True
        Assert.Equal(10000, Form.PruefInterval.Interval)
        Assert.Contains("nicht übernommen", Form.Statustext.Text)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub SofortAktualisierenHoltPdfsOhneAutomatikEinzuschalten()
        Dim Form = Starte()
        Einrichten(Form)
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "b.pdf"))
        ' Button21 fetches once without switching the timer on; the action list names the file
        ' with the [A] prefix.
        Form.Button21.PerformClick()
        Assert.True(File.Exists(Path.Combine(Form.Txt_ProtectionPfad.Text, "b.pdf")))
        Assert.Contains("[A] b.pdf", Form.txt_Aktionsliste.Text)
        Assert.False(Form.PruefInterval.Enabled)

        ' Mehr als 1001 Dokumente auf einmal werden alle geholt. Die Historiendatei wird dabei
        ' laufend geleert, sonst setzt Mono die Liste mit bis zu 1002 Einträgen minutenlang neu.
        For i As Integer = 0 To 1001
            ' 0 To 1001 is inclusive, so this lays down 1002 files, one more than 1001.
            LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "m" & i & ".pdf"))
        Next
        ' This WinForms timer ticks only while messages are processed during the click; End Using
        ' disposes it, so the emptying stops once the fetch returns.
        Using Leeren As New Timer With {.Interval = 10, .Enabled = True}
            AddHandler Leeren.Tick, Sub() File.WriteAllText(Historiendatei, "")
            Form.Button21.PerformClick()
        End Using
        ' An empty inbound folder shows that every one of the 1002 files was taken.
        Assert.Empty(Directory.GetFiles(Form.Txt_InboundPfad.Text))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub DruckGehtMitTrennblattUeberDenViewerAnCups()
        Dim Form = Starte()
        Einrichten(Form)
        Form.txt_AnwendungSumatra.Text = Viewer
        Form.chk_Drucker0.Checked = True
        Form.Chk_TrBlStd.Checked = True
        ' Two more PDFs are expected: the document and the separator sheet switched on by
        ' Chk_TrBlStd. The printed counter must also reach 1, both on screen and in the INI file.
        Dim Vorher As Integer = PdfAnzahl()
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "c.pdf"))
        Form.Button21.PerformClick()
        Assert.True(Warte(Function() PdfAnzahl() = Vorher + 2))
        Assert.Equal("1", Form.Lab_ZaehlerGedruckt.Text)
        Assert.Contains("Lab_ZaehlerGedruckt=1", File.ReadAllText(IniDatei))
        Assert.True(File.Exists(Path.Combine(Form.Txt_ProtectionPfad.Text, "c.pdf")))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub FilterUndKopienBestimmenDieUebergabe()
        Dim Form = Starte()
        Dim Ordner As String = Einrichten(Form)
        Form.txt_AnwendungSumatra.Text = Rekorder(Ordner)
        Form.chk_Drucker1.Checked = True
        Form.com_Dr1.Text = "PDF"
        Form.txt_DrFilter1.Text = "Rechnung"
        Form.txt_Exemplare1.Text = "3"
        Form.chk_Drucker2.Checked = True
        Form.Com_Dr2.Text = "PDF"
        Form.txt_Exemplare2.Text = "100"
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "Rechnung_1.pdf"))
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "Brief.pdf"))
        Form.Button21.PerformClick()
        ' Each line of Protokoll(Ordner) is the argument list of one viewer call.
        Dim Aufrufe As String() = Protokoll(Ordner).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' There are three calls. Rechnung_1 matches printer 1's filter and gets 3 copies. Printer
        ' 2 has no filter, so it gets both files, and its requested 100 copies appear as 1x.
        Assert.Equal(3, Aufrufe.Length)
        Assert.Contains("-print-to PDF -print-settings 3x -silent " & Form.Txt_InboundPfad.Text & "\Rechnung_1.pdf", Aufrufe)
        Assert.Contains("-print-to PDF -print-settings 1x -silent " & Form.Txt_InboundPfad.Text & "\Rechnung_1.pdf", Aufrufe)
        Assert.Contains("-print-to PDF -print-settings 1x -silent " & Form.Txt_InboundPfad.Text & "\Brief.pdf", Aufrufe)

        ' Chk_NichtDrucken: nichts wird übergeben.
        Form.Chk_NichtDrucken.Checked = True
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "Rechnung_2.pdf"))
        Form.Button21.PerformClick()
        ' The count stays at 3 because, with Chk_NichtDrucken checked, no call is added for
        ' Rechnung_2.
        Assert.Equal(3, Protokoll(Ordner).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub FehlgeschlagenerDruckKommtInDenFehlerOrdner()
        Dim Form = Starte()
        Dim Ordner As String = Einrichten(Form)
        ' With Code:=1 the print counts as failed. The file goes to the error folder instead of
        ' the protection folder, and the counter stays at 0.
        Form.txt_AnwendungSumatra.Text = Rekorder(Ordner, Code:=1)
        Form.txt_Error.Text = Path.Combine(Ordner, "Fehler")
        Form.chk_Drucker0.Checked = True
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "d.pdf"))
        Form.Button21.PerformClick()
        Assert.True(File.Exists(Path.Combine(Ordner, "Fehler", "d.pdf")))
        Assert.False(File.Exists(Path.Combine(Form.Txt_ProtectionPfad.Text, "d.pdf")))
        Assert.Equal("0", Form.Lab_ZaehlerGedruckt.Text)

        ' Ein gleichnamiges Dokument, das wieder scheitert, kommt mit neuem Namen dazu.
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "d.pdf"))
        Form.Button21.PerformClick()
        ' The second failing d.pdf finds d.pdf already in the error folder, so it is stored as
        ' 1_d.pdf.
        Assert.True(File.Exists(Path.Combine(Ordner, "Fehler", "1_d.pdf")))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub AufraeumenBenenntUmZipptUndLoescht()
        Dim Form = Starte()
        Einrichten(Form)
        Dim Inbound As String = Form.Txt_InboundPfad.Text
        Dim Archiv As String = Form.Txt_ProtectionPfad.Text
        Directory.CreateDirectory(Archiv)
        ' The older x.pdf in the archive must stay unchanged. The incoming x.pdf is stored as
        ' 1_x.pdf and logged with [R].
        File.WriteAllText(Path.Combine(Archiv, "x.pdf"), "alt")
        LegePdfAb(Path.Combine(Inbound, "x.pdf"))
        Form.Button21.PerformClick()
        Assert.Equal("alt", File.ReadAllText(Path.Combine(Archiv, "x.pdf")))
        Assert.True(File.Exists(Path.Combine(Archiv, "1_x.pdf")))
        Assert.Contains("[R] x.pdf", Form.txt_Aktionsliste.Text)

        ' With zipping on, Label27 reads EIN and archived files become gzip files. This is checked
        ' by unpacking y.pdf.gz and comparing it with the text read before the fetch.
        Form.chk_EsSollGezipptWerden.Checked = True
        Assert.Equal("EIN", Form.Label27.Text)
        LegePdfAb(Path.Combine(Inbound, "y.pdf"))
        ' This is read before the click because the fetch removes y.pdf from the inbound folder.
        Dim Original As String = File.ReadAllText(Path.Combine(Inbound, "y.pdf"))
        Form.Button21.PerformClick()
        Using Entpackt As New StreamReader(New IO.Compression.GZipStream(File.OpenRead(Path.Combine(Archiv, "y.pdf.gz")), IO.Compression.CompressionMode.Decompress))
            Assert.Equal(Original, Entpackt.ReadToEnd())
        End Using
        Assert.Contains("[Z] y.pdf", Form.txt_Aktionsliste.Text)

        ' Without archiving, z.pdf is deleted: the inbound folder is empty, no z.pdf.gz appears,
        ' and [D] is logged.
        Form.chk_Archivieren.Checked = False
        LegePdfAb(Path.Combine(Inbound, "z.pdf"))
        Form.Button21.PerformClick()
        Assert.Empty(Directory.GetFiles(Inbound))
        Assert.False(File.Exists(Path.Combine(Archiv, "z.pdf.gz")))
        Assert.Contains("[D] z.pdf", Form.txt_Aktionsliste.Text)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub SchreibgeschuetztesDokumentNurMitErlaubnisEntfernt()
        Dim Form = Starte()
        Einrichten(Form)
        Dim Datei As String = Path.Combine(Form.Txt_InboundPfad.Text, "r.pdf")
        LegePdfAb(Datei)
        ' While chk_Schreibschutz is off, the read-only file stays and the action list reports it.
        ' Once the box is checked, the next fetch moves it to the protection folder.
        File.SetAttributes(Datei, FileAttributes.ReadOnly)
        Form.chk_Schreibschutz.Checked = False
        Form.Button21.PerformClick()
        Assert.True(File.Exists(Datei))
        Assert.Contains("r.pdf ist schreibgeschützt", Form.txt_Aktionsliste.Text)

        Form.chk_Schreibschutz.Checked = True
        Form.Button21.PerformClick()
        Assert.False(File.Exists(Datei))
        Assert.True(File.Exists(Path.Combine(Form.Txt_ProtectionPfad.Text, "r.pdf")))
        Beende(Form)
    End Sub
End Class
