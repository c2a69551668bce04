' Start, Druckerwarteschlange, Historie, Fehler.
Public Class StartTests

    ''' <summary>
    ''' Each test starts Form1 through Starte, which deletes XTools.INI, XTools.tmp and Eigener.txt
    ''' unless Neu:=False, and answers every modal dialog with OK while recording its title. Each
    ''' test ends with Beende, which also removes the folders from NeuerOrdner. The tests check the
    ''' defaults written on a first start, the restored settings, the CUPS queue count, where
    ''' history entries go, and how an unhandled error is reported.
    ''' </summary>
    <Fact>
    Public Sub ErsterStartSchreibtVorgabenUndSpaetererStartLaedtSie()
        Dim Form = Starte()
        Assert.Contains("Info", Dialoge)
        Assert.Contains("txt_IntervalInbound=15", File.ReadAllText(IniDatei))
        Assert.Contains("EMailAdr1=Administrator1@Firma.de", File.ReadAllText(IniDatei))
        Assert.Contains("[ Programmneustart  ]", Form.txt_Aktionsliste.Text)
        Assert.Equal(New Drawing.Printing.PrinterSettings().PrinterName, Form.com_Dr0.Text)
        Assert.Contains("PDF", Form.com_Dr1.Items.Cast(Of String))
        Assert.True(Form.RadioButton1.Enabled)
        Form.txt_IntervalInbound.Text = "7"
        Form.com_Dr1.Text = "PDF"
        ' Behalten:=True keeps XTools.INI, so the second start reads the saved values instead of
        ' writing defaults.
        Form.Button11.PerformClick()
        Beende(Form, Behalten:=True)

        Form = Starte(Neu:=False)
        Assert.Equal("7", Form.txt_IntervalInbound.Text)
        Assert.Equal("PDF", Form.com_Dr1.Text)
        Assert.Equal("Administrator1@Firma.de", Form.TextBox7.Text)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub WarteschlangeZeigtWartendeAuftraege()
        ' Emptying and disabling the PDF queue keeps both lp jobs waiting, so Label18 should show
        ' exactly 2.
        Befehl("cancel", "-a PDF")
        Befehl("cupsdisable", "PDF")
        Try
            Befehl("lp", "-d PDF /usr/share/cups/data/default-testpage.pdf")
            Befehl("lp", "-d PDF /usr/share/cups/data/default-testpage.pdf")
            Dim Form = Starte()
            Assert.Equal("2", Form.Label18.Text)
            Beende(Form)
        Finally
            Befehl("cancel", "-a PDF")
            Befehl("cupsenable", "PDF")
        End Try
    End Sub

    <Fact>
    Public Sub HistorieGehtInDateiListeUndLog()
        Dim Form = Starte()
        Dim Ordner As String = NeuerOrdner()
        Form.chk_Loggen.Checked = True
        Form.Txt_TrennVor.Text = Path.Combine(Ordner, "PRGLOG")
        Form.Button11.PerformClick()
        Assert.Contains("Einstellungen gespeichert", File.ReadAllText(Path.Combine(Ordner, "PRGLOG", "XTools.log")))
        Assert.Contains("Einstellungen gespeichert", File.ReadAllText(Historiendatei))
        Assert.Contains("Einstellungen gespeichert", Form.txt_Aktionsliste.Text)

        ' Written outside the form; the assertion expects Button1 to reread the history file into
        ' the list.
        File.AppendAllText(Historiendatei, "von aussen" & vbCrLf)
        Form.Button1.PerformClick()
        Assert.Contains("von aussen", Form.txt_Aktionsliste.Text)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub UnbehandelterFehlerKommtInDieHistorie()
        Dim Form = Starte()
        ' Raises Application.ThreadException as if an error had gone unhandled on the UI thread.
        Application.OnThreadException(New InvalidOperationException("Testfehler"))
        Assert.Contains("Fehler: Testfehler", Form.txt_Aktionsliste.Text)
        Assert.Contains("Testfehler", Form.Statustext.Text)
        Beende(Form)
    End Sub
End Class
