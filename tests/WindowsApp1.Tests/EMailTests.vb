' Eingangsmeldung und Tagesbericht, Test-Mails, Tagesbericht manuell drucken.
Public Class EMailTests

    ' Stellt die Mail-Einstellungen auf den SMTP-Server dieses Rechners und leert dessen Maildir.
    Private Function StarteMitMail() As WindowsApp1.Form1
        Dim Form = Starte()
        Einrichten(Form)
        Form.txt_MailServer.Text = "localhost"
        Form.txt_Port.Text = MailPort
        Form.txt_Sender.Text = "butler@firma.de"
        Form.txt_SendTo.Text = "admin@firma.de"
        Form.chk_MeldungAnAdmin.Checked = True
        ' Earlier mails are deleted so that the counts below see only this test's messages.
        For Each Mail As String In Directory.GetFiles(Mailordner)
            File.Delete(Mail)
        Next
        Return Form
    End Function

    ' Die angekommenen Mails, ein base64-Text entschlüsselt hinter den Kopfzeilen.
    Private Function Mails() As String()
        Return Directory.GetFiles(Mailordner).Select(Function(Datei)
                                                          ' The split stops at the first blank line and keeps
                                                          ' at most 2 parts, so blank lines inside the body
                                                          ' stay. If the headers mention base64, the body is
                                                          ' decoded as UTF-8.
                                                          Dim Teile As String() = File.ReadAllText(Datei).Split({vbLf & vbLf}, 2, StringSplitOptions.None)
                                                          If Not Teile(0).Contains("base64") Then Return Teile(0) & vbLf & Teile(1)
                                                          Return Teile(0) & vbLf & Text.Encoding.UTF8.GetString(Convert.FromBase64String(Teile(1)))
                                                      End Function).ToArray()
    End Function

    <Fact>
    Public Sub EingangWirdSofortGemeldet()
        Dim Form = StarteMitMail()
        Form.opt_Sofortversand.Checked = True
        Form.TextBox7.Text = "kopie1@firma.de"
        Form.TextBox8.Text = "kopie2@firma.de"
        Form.Button11.PerformClick()
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "a.pdf"))
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "b.pdf"))
        Form.Button21.PerformClick()
        ' Two PDFs fetched together give a single mail that counts both and goes to the admin plus
        ' both copy addresses.
        Assert.Single(Mails())
        Dim Mail As String = Mails()(0)
        Assert.Contains("X-MailFrom: butler@firma.de", Mail)
        Assert.Contains("X-RcptTo: admin@firma.de, kopie1@firma.de, kopie2@firma.de", Mail)
        Assert.Contains("Subject: PDF-Eingangsmeldung", Mail)
        Assert.Contains("Es sind 2 neue PDF-Dokumente", Mail)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub TagesberichtGehtEinmalZurEingestelltenZeit()
        Dim Form = StarteMitMail()
        Form.opt_immerTagesbericht.Checked = True
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "a.pdf"))
        Form.Button21.PerformClick()
        ' With the daily report chosen, a fetch sends nothing. Setting the send time to the
        ' current HH:mm and the timer to 100 ms makes the report go out.
        Assert.Empty(Mails())
        Form.txt_ZeitpunktTagesberichtSenden.Text = Format(Now, "HH:mm")
        Form.timer_Tagesbericht.Interval = 100
        Assert.True(Warte(Function() Mails().Length = 1))
        Assert.Contains("Es sind 1 neue PDF-Dokumente", Mails()(0))
        ' This waits a full second on a condition that never holds, so later timer ticks get the
        ' chance to send the report a second time, which must not happen.
        Warte(Function() False, Sekunden:=1)
        Assert.Single(Mails())
        Beende(Form)
    End Sub

    <Fact>
    Public Sub EigenerTextWirdAuchNachNeustartVersendet()
        Dim Form = StarteMitMail()
        Form.opt_Sofortversand.Checked = True
        Form.opt_Eigener.Checked = True
        Form.Txt_Eigenertext.Text = "Eigener Hinweis 42"
        ' Checking opt_Eigener must show the text box.
        Assert.True(Form.Txt_Eigenertext.Visible)
        Form.Button11.PerformClick()
        Beende(Form, Behalten:=True)

        ' The mail is sent by the restarted form, so the own text has to come back from the saved
        ' settings.
        Form = Starte(Neu:=False)
        LegePdfAb(Path.Combine(Form.Txt_InboundPfad.Text, "a.pdf"))
        Form.Button21.PerformClick()
        Assert.Contains("Eigener Hinweis 42", Mails()(0))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub TestMailsGehenAnIhreAdressen()
        Dim Form = StarteMitMail()
        ' Button7 sends a test mail to the admin address, and Button14 sends one to TextBox8's
        ' address. Each shows an EMail-Test dialog, and these are the last two entries of Dialoge.
        Form.Button7.PerformClick()
        Assert.Contains("X-RcptTo: admin@firma.de", Mails()(0))
        Form.TextBox8.Text = "kopie2@firma.de"
        Form.Button14.PerformClick()
        Assert.Equal(2, Mails().Length)
        Assert.Contains(Mails(), Function(Mail) Mail.Contains("X-RcptTo: kopie2@firma.de"))
        Assert.Equal({"EMail-Test", "EMail-Test"}, Dialoge.Skip(Dialoge.Count - 2))
        Beende(Form)
    End Sub

    <Fact>
    Public Sub StummerServerGibtHistorieneintragStattAbsturz()
        Dim Form = StarteMitMail()
        ' With port 1 the send fails. The failure must end up in the history and the status text
        ' instead of raising an exception.
        Form.txt_Port.Text = "1"
        Form.Button7.PerformClick()
        Assert.Contains("EMail an admin@firma.de nicht gesendet", Form.txt_Aktionsliste.Text)
        Assert.Contains("fehlgeschlagen", Form.Statustext.Text)
        Assert.Contains("EMail-Test", Dialoge)
        Beende(Form)
    End Sub

    <Fact>
    Public Sub TagesberichtLaesstSichManuellDrucken()
        Dim Form = Starte()
        Dim Vorher As Integer = PdfAnzahl()
        ' Button12 prints the daily report on demand, so exactly one more PDF is expected.
        Form.Button12.PerformClick()
        Assert.True(Warte(Function() PdfAnzahl() = Vorher + 1))
        Beende(Form)
    End Sub
End Class
