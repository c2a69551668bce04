' Startet Form1 so, wie das Programm es tut, beantwortet seine Dialoge und hält den Programmordner sauber.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Pruefstand
    Public ReadOnly Programmordner As String = Application.StartupPath
    Public ReadOnly IniDatei As String = Path.Combine(Programmordner, "XTools.INI")
    Public ReadOnly Historiendatei As String = Path.Combine(Programmordner, "XTools.tmp")
    ' Der SMTP-Server (aiosmtpd) legt jede Mail in diesem Maildir ab, siehe .ci/run.
    Public Const Mailordner As String = "/tmp/xtools-mail/new"
    Public Const MailPort As String = "8025"
    Public Const PdfAusgabe As String = "/root/PDF"
    ' Der Viewer-Stand-in aus stubs/SumatraPDF, neben den Tests gebaut.
    Public ReadOnly Viewer As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SumatraPDF.exe")

    ' Antwort auf jeden Dialog; die Titel der beantworteten Dialoge werden gesammelt.
    Public Antwort As DialogResult
    Public Dialoge As New List(Of String)
    Private WithEvents Beantworter As Timer

    Public Function Starte(Optional Neu As Boolean = True) As WindowsApp1.Form1
        If Neu Then LoescheDateien()
        Antwort = DialogResult.OK
        Dialoge.Clear()
        Beantworter = New Timer With {.Interval = 100, .Enabled = True}
        Dim Form As New WindowsApp1.Form1
        Form.Show()
        Return Form
    End Function

    Private Sub Beantworter_Tick(sender As Object, e As EventArgs) Handles Beantworter.Tick
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Dialog.Modal Then
                Dialoge.Add(Dialog.Text)
                ' Ein Dateidialog übernimmt seine Auswahl nur über seinen eigenen OK-Knopf.
                If Antwort = DialogResult.OK AndAlso Dialog.AcceptButton IsNot Nothing Then Dialog.AcceptButton.PerformClick() Else Dialog.DialogResult = Antwort
            End If
        Next
    End Sub

    ' Behalten: die Dateien bleiben für einen weiteren Start.
    Public Sub Beende(Form As WindowsApp1.Form1, Optional Behalten As Boolean = False)
        Form.Dispose()
        Beantworter.Dispose()
        If Behalten Then Exit Sub
        LoescheDateien()
        For Each Ordner As String In TestOrdner
            Directory.Delete(Ordner, True)
        Next
        TestOrdner.Clear()
    End Sub

    Private Sub LoescheDateien()
        For Each Datei As String In {"XTools.INI", "XTools.tmp", "Eigener.txt"}
            File.Delete(Path.Combine(Programmordner, Datei))
        Next
    End Sub

    ' Ein neuer leerer Ordner für Inbound, Archiv und Co., von Beende entfernt.
    Private ReadOnly TestOrdner As New List(Of String)
    Public Function NeuerOrdner() As String
        TestOrdner.Add(Path.Combine(Path.GetTempPath(), "xtools-" & Guid.NewGuid().ToString("N")))
        Directory.CreateDirectory(TestOrdner.Last())
        Return TestOrdner.Last()
    End Function

    ' Eine kleine gültige PDF-Datei.
    Public Sub LegePdfAb(Datei As String)
        File.WriteAllText(Datei, "%PDF-1.4" & vbLf & "1 0 obj<</Type/Catalog/Pages 2 0 R>>endobj 2 0 obj<</Type/Pages/Kids[3 0 R]/Count 1>>endobj " &
                          "3 0 obj<</Type/Page/Parent 2 0 R/MediaBox[0 0 200 200]>>endobj" & vbLf & "trailer<</Root 1 0 R>>" & vbLf & "%%EOF" & vbLf)
    End Sub

    ' Richtet Inbound- und Archiv-Ordner ein; ohne aktiven Drucker und ohne Mail.
    Public Function Einrichten(Form As WindowsApp1.Form1) As String
        Dim Ordner As String = NeuerOrdner()
        Form.Txt_InboundPfad.Text = Path.Combine(Ordner, "INBOUND")
        Form.Txt_ProtectionPfad.Text = Path.Combine(Ordner, "Protection")
        Directory.CreateDirectory(Form.Txt_InboundPfad.Text)
        Return Ordner
    End Function

    ' Ein Viewer-Programm, das seine Argumente in Protokoll schreibt und mit Code endet.
    Public Function Rekorder(Ordner As String, Optional Code As Integer = 0) As String
        Dim Skript As String = Path.Combine(Ordner, "rekorder.sh")
        File.WriteAllText(Skript, "#!/bin/sh" & vbLf & "echo ""$@"" >> """ & Path.Combine(Ordner, "Protokoll") & """" & vbLf & "exit " & Code & vbLf)
        Befehl("chmod", "+x " & Skript)
        Return Skript
    End Function

    Public Function Protokoll(Ordner As String) As String
        Dim Datei As String = Path.Combine(Ordner, "Protokoll")
        Return If(File.Exists(Datei), File.ReadAllText(Datei), "")
    End Function

    Public Function Befehl(Programm As String, Argumente As String) As String
        Dim Info As New ProcessStartInfo(Programm, Argumente) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using Prozess As Process = Process.Start(Info)
            Dim Ausgabe As String = Prozess.StandardOutput.ReadToEnd()
            Prozess.WaitForExit()
            Return Ausgabe
        End Using
    End Function

    Public Function PdfAnzahl() As Integer
        Return If(Directory.Exists(PdfAusgabe), Directory.GetFiles(PdfAusgabe).Length, 0)
    End Function

    ' Lässt Nachrichten durch, bis Bedingung gilt oder die Zeit um ist.
    Public Function Warte(Bedingung As Func(Of Boolean), Optional Sekunden As Integer = 15) As Boolean
        Dim Ende As Date = Now.AddSeconds(Sekunden)
        Do Until Bedingung() OrElse Now > Ende
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
        Return Bedingung()
    End Function
End Module
