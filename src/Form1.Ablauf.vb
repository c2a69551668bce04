' Runs an unattended print loop for PDF files. Form1_Load reads XTools.INI next to the executable,
' or on first start writes defaults and reads them back, then fills the printer lists. It then
' shows the Autor dialog, or switches straight to automatic mode. PruefInterval or Button21 calls
' HolePDFs, which lists the inbound folder and passes each file to DruckeDokumenteInListe, which
' starts the viewer program in txt_AnwendungSumatra once per matching printer set. Aufraeumen then
' archives, zips or deletes each file whose printing succeeded. Every step is logged through
' Historie into XTools.tmp, and reports go out by SMTP at once or collect in Tagesbericht for a
' timed daily send.
Imports System.IO
Imports System.ComponentModel
Imports System.IO.Compression
Imports System.Management
Imports Gnostice.Documents

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the file names of a pass, indices 0 to 1000, more when the folder holds more files.
    ''' </summary>
    Dim LArray(1000) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Unhandled exceptions on the UI thread are logged by GeneralErrorHandler, so the program
        ' carries on after them.
        AddHandler Application.ThreadException, AddressOf GeneralErrorHandler

        Dim Pfad As String
        Pfad = Application.StartupPath
        Debug.Print(Pfad)

        ' Must run before LadeINI. It stores the designer text of txt_Nachrichtentext as
        ' VorgabeHinweisText, which LadeINI may then replace with the own text.
        Initialisieren()

        Framework.ActivateLicense("YOUR-LICENSE-KEY")

        Me.Text = "PDF xTools Butler V1.0.0.22"

        If File.Exists(Pfad & "\Firmenlogo.JPG") Then
            PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
            PictureBox1.BackgroundImage = Image.FromFile(Pfad & "\Firmenlogo.JPG")
        End If

        ' An empty Eigener.txt is created so the own-text file exists from the first start on.
        ' LadeINI reads it and Button11 overwrites it.
        If Not File.Exists(Application.StartupPath & "\Eigener.txt") Then
            File.Create(Application.StartupPath & "\Eigener.txt").Dispose()
        End If

        'INI-Datei anlegen beim Start der Anwendung:
        If File.Exists(Application.StartupPath & "\XTools.INI") Then
            ' Form auf die richtige große Bekommen.
            Width = 766
            ' 766 is the narrow window width; Button8 toggles between it and 1280.
            LadeINI()
        Else
            ' Meldung "Es wurden noch keine Programmeinstellungen vorgenommen."
            ' Dieses ist nur beim ersten Programmstart der Hinweis.
            Programmhinweisfenster.ShowDialog()
            MsgBox("Es wurden noch keine Programmeinstellungen vorgenommen!" & vbCrLf & "Bitte zu allererst alle Einstellungen vornehmen.", MsgBoxStyle.Information, "Hinweis")
            ' Vorgabewerte für die Programmeinstellungen.
            Txt_InboundPfad.Text = Application.StartupPath & "\INBOUND"
            txt_IntervalInbound.Text = "15"
            Txt_TrennVor.Text = Application.StartupPath & "\PRGLOG"
            chk_Loggen.Checked = False
            chk_Archivieren.Checked = True
            chk_Schreibschutz.Checked = True
            Chk_Startautomatik.Checked = False
            Chk_NichtDrucken.Checked = False
            chk_MeldungAnAdmin.Checked = False
            Txt_ProtectionPfad.Text = Application.StartupPath & "\Protection"
            txt_AnwendungSumatra.Text = "C:\Program Files\SumatraPDF\SumatraPDF.exe"
            OPT_AnwendungSumatra.Checked = True
            opt_Sofortversand.Checked = False
            opt_immerTagesbericht.Checked = True
            opt_Vorgabe.Checked = True
            opt_Eigener.Checked = False
            RadioButton2.Checked = True
            Ck_EMailMelden = False
            chk_EsSollGezipptWerden.Checked = False
            EMailAdr1 = "Administrator1@Firma.de"
            EMailAdr2 = "Administrator2@Firma.de"
            OptStandartdrucker = True
            OptEigenDrucker = False
            TxtEigendrucker = ""
            Chk_Systemtray.Checked = False

            ' SpeichereIni writes every control listed by Einstellungen, including those not set
            ' above, which keep their designer values. Reading the file back at once sends the
            ' first start through the same LadeINI path as later starts, which also fills the
            ' combo box Tags used below.
            SpeichereIni()
            ' Hier das Form einschalten und die Arbeiten erledigen.
            If File.Exists(Application.StartupPath & "\XTools.INI") Then
                ' Form auf die richtige große Bekommen.
                Width = 766
                LadeINI()
            Else
                ' This runs only when the INI could not be found right after writing it. The wide
                ' layout is used then.
                Width = 1280
            End If
        End If

        ' Label46 shows the time. timer_Tagesbericht refreshes it on each tick.
        Label46.Text = Format(Now, "Short time")

        ' The tray icon exists only with Chk_Systemtray. Form1_Resize also hides the window on
        ' minimize only with that setting.
        If Chk_Systemtray.Checked = True Then
            ' Programmicon im Systemtray.
            With NotifyIcon1
                .Icon = Me.Icon
                .Text = Me.Text
                .Visible = True
            End With
            NotifyIcon1.ContextMenu = ContextMenuStrip1.ContextMenu
        End If

        '-----------------------------------------
        Dim pd As New System.Drawing.Printing.PrintDocument
        Dim strPrt As String
        Dim i As Integer
        Dim selIndex As Integer
        i = 0

        ' All four lists are filled in the same order from empty, so index i in com_Dr0 is the
        ' printer just added. For example, with printers A, B and C and B as the default, selIndex
        ' becomes 1. If no name matches, selIndex stays 0 and the first printer is selected.
        For Each strPrt In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            com_Dr0.Items.Add(strPrt)
            com_Dr1.Items.Add(strPrt)
            Com_Dr2.Items.Add(strPrt)
            Com_Dr3.Items.Add(strPrt)

            If CStr(com_Dr0.Items.Item(i)) = pd.PrinterSettings.PrinterName Then
                selIndex = i
            End If
            i += 1
        Next strPrt

        If com_Dr0.Items.Count > 0 Then com_Dr0.SelectedIndex = selIndex
        ' Only lists 1 to 3 get a blank entry, so those can be set to no printer; com_Dr0 names a
        ' real printer whenever one is installed.
        com_Dr1.Items.Add("           ")
        Com_Dr2.Items.Add("           ")
        Com_Dr3.Items.Add("           ")
        For Each Liste As ComboBox In {com_Dr1, Com_Dr2, Com_Dr3} : Liste.Text = CStr(Liste.Tag) : Next ' in LadeINI gemerkt
        ' Snapshot of the printer selected in com_Dr0. It is empty when no printer is installed.
        StandartDrucker = com_Dr0.Text

        ' The history is shown, a restart entry is appended, and the file is read again so the new
        ' entry appears too.
        txt_Aktionsliste.Text = GetFileContents(Application.StartupPath & "\XTools.tmp")

        ' The main window is shown and painted before the modal Autor dialog can block it.
        MyBase.Show()
        Me.Update()
        addToTxtFileStr(Application.StartupPath & "\XTools.tmp", Format(Now, "ddd, d MMM yyyy") & " " & Format(Now, "Short time") & "  [ Programmneustart  ]", True, False)
        txt_Aktionsliste.Text = GetFileContents(Application.StartupPath & "\XTools.tmp")

        If Chk_Startautomatik.Checked = False Then
            ' Without autostart the modal dialog comes first, and automatic mode stays off until
            ' RadioButton1 is chosen.
            Autor.ShowDialog()
        Else
            ' Checking RadioButton1 raises RadioButton1_CheckedChanged, which applies the interval
            ' and starts PruefInterval and Blinker.
            RadioButton1.Checked = True ' Inboundprozess sofort starten!
        End If

        ' VorgabeHinweisText is either the designer text or, with opt_Eigener, the own text that
        ' LadeINI loaded.
        txt_Nachrichtentext.Text = VorgabeHinweisText

        ' The daily report timer always runs, whether or not automatic mode is on. HoleDWSchl then
        ' fills the queue labels once at start.
        timer_Tagesbericht.Enabled = True
        HoleDWSchl()
    End Sub

    ''' <summary>
    ''' One pass over the inbound folder: collect names, print each file, clean up the files that
    ''' printed, then build or send the notification.
    ''' </summary>
    Private Sub HolePDFs()
        Dim DieDatei As String

        ' Seiten is read again first. With Seiten above 50 the pass is skipped without touching
        ' PruefInterval, so the timer keeps running and tries again on its next tick.
        HoleDWSchl()
        If Seiten > 50 Then Exit Sub
        ' The timer is stopped for the whole pass so that a tick cannot start a second pass while
        ' DoEvents lets messages through. It is re-enabled at the end while automatic mode is on, since
        ' the Catch lets every exception fall through to that line.
        PruefInterval.Enabled = False

        ' ReDim without Preserve sets every slot back to Nothing, so no name from the previous
        ' pass is printed again. It also shrinks the array back to 1001 slots.
        ReDim LArray(1000)

        Try
            Dim Verzeichnis As String = Txt_InboundPfad.Text

            ' A trailing backslash is removed except on a drive root. For example, "D:\In\"
            ' becomes "D:\In", while "C:\" has length 3 and stays.
            If Verzeichnis.EndsWith("\") And (Verzeichnis.Length > 3) Then Verzeichnis = Verzeichnis.Substring(0, Verzeichnis.Length - 1)
            Dim InboundOrdner As New DirectoryInfo(Verzeichnis)
            Dim aFiles As FileInfo() = InboundOrdner.GetFiles(DateiTypen)
            ' The array grows only when the folder holds more than 1001 matches. For example, 1500
            ' files give LArray(1499).
            If aFiles.Length > LArray.Length Then ReDim LArray(aFiles.Length - 1)

            Dim lFile As FileInfo
            Dim IZ As Integer = 0
            For Each lFile In aFiles
                LArray(IZ) = lFile.Name
                Application.DoEvents()
                IZ = IZ + 1
            Next lFile

            Dim iZaehler As Integer
            iZaehler = 0
            ' A Do … Loop While body runs at least once, even when IZ is 0. LArray(0) is then
            ' Nothing, Trim turns it into "", and nothing is printed.
            Do
                DieDatei = Txt_InboundPfad.Text & "\" & LArray(iZaehler)

                If Trim(LArray(iZaehler)) <> "" Then
                    DruckeDokumenteInListe(DieDatei)
                    ' A file is cleaned up only when every matching printer set took it. On
                    ' failure DruckeDokumenteInListe may already have moved it to the error
                    ' folder.
                    If DruckWarErfolgreich = True Then Call Aufraeumen(DieDatei)
                End If
                Application.DoEvents()
                iZaehler = iZaehler + 1
            Loop While iZaehler < IZ

            'Suche abgeschlossen ( Verzeichnis) .'
            Dim Druckersätze As String
            Druckersätze = ""
            ' Collects the names of the active printer sets, one per line, for the notification
            ' text below.
            If chk_Drucker0.Checked = True Then Druckersätze = Druckersätze & com_Dr0.Text & vbCrLf
            If chk_Drucker1.Checked = True Then Druckersätze = Druckersätze & com_Dr1.Text & vbCrLf
            If chk_Drucker2.Checked = True Then Druckersätze = Druckersätze & Com_Dr2.Text & vbCrLf
            If chk_Drucker3.Checked = True Then Druckersätze = Druckersätze & Com_Dr3.Text & vbCrLf

            ' IZ counts the files found in this pass, not the files printed, so a pass with failed
            ' prints still reports them.
            If chk_SendTo.Checked = True And IZ > 0 Then ' E-Mail versenden.
                ' With opt_Vorgabe the text is rebuilt for each pass. Otherwise
                ' txt_Nachrichtentext keeps the own text set by opt_Eigener_CheckedChanged.
                If opt_Vorgabe.Checked = True Then
                    txt_Nachrichtentext.Text = "Hallo ," & vbCrLf & vbCrLf & "Sie wünschten eine Benachrichtigung wenn neue PDF-Dokumente im Ordner INBOUND eingehen." & vbCrLf & "Es sind " & Format(IZ, "##0") & " neue PDF-Dokumente am " & Format(Now, "ddd, d MMM yyyy") & " " & Format(Now, "short time") & " eingegangen." & vbCrLf & "Die Dokumente wurden zu den Druckern gesendet und zugleich "

                    If chk_Archivieren.Checked = True Then
                        txt_Nachrichtentext.Text = txt_Nachrichtentext.Text & "im Ordner " & Txt_ProtectionPfad.Text & " verschoben!" & vbCrLf & vbCrLf & Druckersätze & vbCrLf & vbCrLf & "Mit freundlichen Grüßen" & vbCrLf & "Best regards" & vbCrLf & vbCrLf & "PDF XTools Butler"
                    Else
                        txt_Nachrichtentext.Text = txt_Nachrichtentext.Text & "aus dem Inbound-Ordner " & Txt_InboundPfad.Text & " ohne zu sichern gelöscht!" & vbCrLf & vbCrLf & Druckersätze & vbCrLf & vbCrLf & "Mit freundlichen Grüßen" & vbCrLf & "Best regards" & vbCrLf & vbCrLf & "PDF XTools Butler"
                    End If
                End If

                If chk_MeldungAnAdmin.Checked = True Then
                    If chk_SendTo.Checked = True Then
                        If opt_Sofortversand.Checked = True Then
                            'Mail versenden.
                            SendeEMAil(txt_Benutzer.Text, txt_SendTo.Text, txt_Nachrichtentext.Text, txt_MailServer.Text, "")
                        Else
                            ' Without immediate sending, one line per pass is added to
                            ' Tagesbericht; for example, three files add "Es sind 3 neue
                            ' PDF-Dokumente …". timer_Tagesbericht sends the collected lines
                            ' later.
                            Tagesbericht = Tagesbericht & "Es sind " & Format(IZ, "##0") & " neue PDF-Dokumente am " & Format(Now, "ddd, d MMM yyyy") & " " & Format(Now, "short time") & " eingegangen." & vbCrLf
                        End If
                    End If
                End If
            End If

            Statustext.Text = " Warte auf neue Druckaufträge!"
        Catch ex As Exception
            ' Any failure in the pass is logged, and control still reaches the queue refresh and
            ' the timer re-enable below.
            GeneralErrorHandler(Me, New Threading.ThreadExceptionEventArgs(ex))
        End Try
        HoleDWSchl()
        ' After a manual pass through Button21 with automatic mode off, the timer stays off.
        PruefInterval.Enabled = RadioButton1.Checked
    End Sub

    ''' <summary>
    ''' Kept only to be stored in and loaded from the INI.
    ''' </summary>
    Dim Ck_EMailMelden As Boolean
    ''' <summary>
    ''' EMailAdr1 and EMailAdr2 are the CC addresses added by SendeEMAil whenever they are not
    ''' empty.
    ''' </summary>
    Dim EMailAdr1 As String = ""
    Dim EMailAdr2 As String = ""
    Dim OptStandartdrucker As Boolean = True
    ''' <summary>
    ''' When True, DruckeDokumenteInListe sends printer set 0 to TxtEigendrucker instead of com_Dr0.
    ''' </summary>
    Dim OptEigenDrucker As Boolean
    Dim TxtEigendrucker As String = ""
    Dim StandartDrucker As String
    Dim VorgabeHinweisText As String
    ''' <summary>
    ''' Pages still waiting in all print queues, summed by HoleDWSchl. HolePDFs skips a pass while
    ''' this is above 50.
    ''' </summary>
    Dim Seiten As Integer
    Dim DateiTypen As String
    ''' <summary>
    ''' Result passed from DruckeDokumenteInListe to HolePDFs: True only when no printer set failed
    ''' for the current file.
    ''' </summary>
    Dim DruckWarErfolgreich As Boolean
    ''' <summary>
    ''' Lines collected for the daily report. It is cleared only after a successful send.
    ''' </summary>
    Dim Tagesbericht As String = ""

    Private Sub Initialisieren()
        DateiTypen = "*.pdf"
        VorgabeHinweisText = txt_Nachrichtentext.Text
    End Sub

    ' Unbehandelte Fehler im UI-Thread und ein fehlgeschlagener Durchlauf von HolePDFs: Eintrag in der Historie und in der Statuszeile, das Programm läuft weiter.
    Private Sub GeneralErrorHandler(sender As Object, e As Threading.ThreadExceptionEventArgs)
        Historie("Fehler: " & e.Exception.Message)
        Statustext.Text = " Fehler: " & e.Exception.Message
    End Sub

    ' Steuerelemente, deren Wert als Name=Wert in der XTools.INI steht.
    Private Function Einstellungen() As Control()
        ' Each control's Name is its INI key, so renaming a control changes the key it is saved
        ' and loaded under.
        Return {Txt_InboundPfad, txt_IntervalInbound, Txt_TrennVor, Txt_ProtectionPfad, txt_Error, txt_AnwendungSumatra, OPT_AnwendungSumatra,
                chk_Loggen, chk_Archivieren, chk_Schreibschutz, chk_EsSollGezipptWerden, Chk_Startautomatik, Chk_NichtDrucken, Chk_Systemtray, Chk_Trennblatt,
                chk_Drucker0, chk_Drucker1, chk_Drucker2, chk_Drucker3, com_Dr1, Com_Dr2, Com_Dr3,
                txt_DrFilter0, txt_DrFilter1, txt_DrFilter2, txt_DrFilter3, txt_Exemplare0, txt_Exemplare1, txt_Exemplare2, txt_Exemplare3,
                Chk_TrBlStd, Chk_TrBl1, Chk_TrBl2, Chk_TrBl3, chk_MeldungAnAdmin, opt_Sofortversand, opt_immerTagesbericht, txt_ZeitpunktTagesberichtSenden,
                opt_Vorgabe, opt_Eigener, txt_SendTo, txt_MailServer, txt_Port, txt_Benutzer, txt_Kennwort, txt_Sender, txt_Betreff, Lab_ZaehlerGedruckt}
    End Function

    ' Schreibt jedes Schluessel=Wert in die XTools.INI (Abschnitt [XTools]), wie es WritePrivateProfileString täte.
    Private Sub SchreibeIniWerte(Werte As Dictionary(Of String, String))
        Dim IniDatei As String = Application.StartupPath & "\XTools.INI"
        Dim Zeilen As New List(Of String)
        If File.Exists(IniDatei) Then Zeilen.AddRange(File.ReadAllLines(IniDatei)) Else Zeilen.Add("[XTools]")
        For Each Wert As KeyValuePair(Of String, String) In Werte
            ' The "=" in the search prefix makes a key match only a whole key, never a longer key
            ' that starts the same. The first matching line is replaced in place, and a new key is
            ' added at the end.
            Dim Index As Integer = Zeilen.FindIndex(Function(Zeile) Zeile.StartsWith(Wert.Key & "="))
            If Index < 0 Then Zeilen.Add(Wert.Key & "=" & Wert.Value) Else Zeilen(Index) = Wert.Key & "=" & Wert.Value
        Next
        ' The whole file is written again on each call, including the single-key counter update
        ' after each print.
        File.WriteAllLines(IniDatei, Zeilen)
    End Sub

    Private Sub SpeichereIni()
        Dim Werte As New Dictionary(Of String, String)
        For Each Feld As Object In Einstellungen()
            ' Check boxes and option buttons are stored as "True" or "False", which CBool in
            ' LadeINI turns back into Booleans. Every other control is stored as its Text.
            If TypeOf Feld Is CheckBox OrElse TypeOf Feld Is RadioButton Then Werte(Feld.Name) = CStr(Feld.Checked) Else Werte(Feld.Name) = Feld.Text
        Next
        ' These settings have no control of their own in the Einstellungen list, so they are
        ' written one by one.
        Werte("Ck_EMailMelden") = CStr(Ck_EMailMelden)
        Werte("EMailAdr1") = EMailAdr1
        Werte("EMailAdr2") = EMailAdr2
        Werte("OptStandartdrucker") = CStr(OptStandartdrucker)
        Werte("OptEigenDrucker") = CStr(OptEigenDrucker)
        Werte("TxtEigendrucker") = TxtEigendrucker
        SchreibeIniWerte(Werte)
    End Sub

    Private Sub LadeINI()
        Dim Werte As New Dictionary(Of String, String)
        For Each Zeile As String In File.ReadAllLines(Application.StartupPath & "\XTools.INI")
            ' Each line is split at its first "=" only, so a value may itself contain "="; for
            ' example, "txt_Betreff=a=b" gives the value "a=b". The "[XTools]" header has no "="
            ' and is skipped. For a duplicate key, the last line wins.
            If InStr(Zeile, "=") > 0 Then Werte(Split(Zeile, "=", 2)(0)) = Split(Zeile, "=", 2)(1)
        Next
        For Each Feld As Object In Einstellungen()
            ' Each listed control name must be present as a key, which SpeichereIni ensures by
            ' always writing all of them.
            If TypeOf Feld Is CheckBox OrElse TypeOf Feld Is RadioButton Then Feld.Checked = CBool(Werte(Feld.Name)) Else Feld.Text = Werte(Feld.Name)
            ' Die Druckerlisten werden erst nach LadeINI gefüllt; Form1_Load wählt den gemerkten Drucker danach.
            If TypeOf Feld Is ComboBox Then Feld.Tag = Werte(Feld.Name)
        Next
        Ck_EMailMelden = CBool(Werte("Ck_EMailMelden"))
        EMailAdr1 = Werte("EMailAdr1")
        EMailAdr2 = Werte("EMailAdr2")
        ' TextBox7 and TextBox8 show the CC addresses. Button11 copies them back before saving.
        TextBox7.Text = EMailAdr1
        TextBox8.Text = EMailAdr2
        OptStandartdrucker = CBool(Werte("OptStandartdrucker"))
        OptEigenDrucker = CBool(Werte("OptEigenDrucker"))
        TxtEigendrucker = Werte("TxtEigendrucker")
        Txt_Eigenertext.Text = GetFileContents(Application.StartupPath & "\Eigener.txt")
        ' Form1_Load zeigt VorgabeHinweisText; mit opt_Eigener ist das der eigene Text.
        If opt_Eigener.Checked = True Then VorgabeHinweisText = Txt_Eigenertext.Text
        ' Automatic mode can be chosen only once settings have been loaded.
        RadioButton1.Enabled = True
    End Sub

    ' Inhalt einer Textdatei, "" wenn es sie nicht gibt.
    Private Function GetFileContents(Datei As String) As String
        If File.Exists(Datei) Then Return File.ReadAllText(Datei)
        Return ""
    End Function

    ' Fügt Text als Zeile an die Datei an (Anhaengen = False: die Datei wird neu geschrieben), auf Wunsch mit Datum und Uhrzeit davor.
    Private Sub addToTxtFileStr(Datei As String, Text As String, Anhaengen As Boolean, Zeitstempel As Boolean)
        If Zeitstempel = True Then Text = Format(Now, "ddd, d MMM yyyy") & " " & Format(Now, "Short time") & "  " & Text
        Using Schreiber As New StreamWriter(Datei, Anhaengen)
            ' Each call adds exactly one CRLF-terminated line. The Using block closes the file
            ' before the next writer opens it.
            Schreiber.Write(Text & vbCrLf)
        End Using
    End Sub

    ' Eintrag in der Historie (XTools.tmp und Liste), mit chk_Loggen auch in der Log-Datei im Log-Ordner.
    Private Sub Historie(Meldung As String)
        addToTxtFileStr(Application.StartupPath & "\XTools.tmp", Meldung, True, True)
        If chk_Loggen.Checked = True Then
            ' CreateDirectory does nothing when the log folder already exists.
            Directory.CreateDirectory(Txt_TrennVor.Text)
            addToTxtFileStr(Txt_TrennVor.Text & "\XTools.log", Meldung, True, True)
        End If
        ' The whole history file is read again after every entry, so the list shows exactly what
        ' is in the file.
        txt_Aktionsliste.Text = GetFileContents(Application.StartupPath & "\XTools.tmp")
    End Sub

    ' Druckaufträge und noch zu druckende Seiten in der Druckerwarteschlange.
    Private Sub HoleDWSchl()
        Dim Auftraege As Integer = 0
        ' Reset before the query, so the count never carries over from an earlier call.
        Seiten = 0
        Try
            ' WMI lists the jobs of all print queues on the machine, not only those of the
            ' configured printers.
            For Each prntJob As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_PrintJob").Get()
                Auftraege += 1
                ' Each job adds the pages it still has to print. For example, TotalPages 10 and
                ' PagesPrinted 4 add 6.
                Seiten += CInt(prntJob("TotalPages")) - CInt(prntJob("PagesPrinted"))
            Next
        Catch ex As Exception
            ' If the query fails part way, Seiten keeps the pages counted so far, and the labels
            ' show those partial values.
            Statustext.Text = " Druckerwarteschlange nicht lesbar: " & ex.Message
        End Try
        Label18.Text = CStr(Auftraege)
        Label36.Text = CStr(Seiten)
    End Sub

    ' Übergibt das Dokument jedem aktiven Druckersatz 0 bis 3, dessen Filter leer ist oder im Dateinamen steht.
    Private Sub DruckeDokumenteInListe(DieDatei As String)
        ' The file name is the text after the last backslash, and it is used for filter matching
        ' and log entries.
        Dim DateiName As String = Mid(DieDatei, InStrRev(DieDatei, "\") + 1)
        Dim Aktiv() As CheckBox = {chk_Drucker0, chk_Drucker1, chk_Drucker2, chk_Drucker3}
        Dim Drucker() As String = {com_Dr0.Text, com_Dr1.Text, Com_Dr2.Text, Com_Dr3.Text}
        Dim Filter() As TextBox = {txt_DrFilter0, txt_DrFilter1, txt_DrFilter2, txt_DrFilter3}
        Dim Exemplare() As TextBox = {txt_Exemplare0, txt_Exemplare1, txt_Exemplare2, txt_Exemplare3}
        Dim TrBl() As CheckBox = {Chk_TrBlStd, Chk_TrBl1, Chk_TrBl2, Chk_TrBl3}
        Dim Kopien As Integer
        Dim Uebergeben As Boolean
        ' The own printer replaces printer set 0 only; sets 1 to 3 keep their list selections.
        If OptEigenDrucker = True Then Drucker(0) = TxtEigendrucker

        ' Starting True means that with Chk_NichtDrucken, or with no matching printer set, the
        ' file counts as done and is cleaned up unprinted.
        DruckWarErfolgreich = True
        If Chk_NichtDrucken.Checked = True Then Exit Sub
        For i As Integer = 0 To 3
            ' A set prints the file when it is active and its filter is empty or appears in the
            ' file name. For example, the filter "RE" matches "RE_123.pdf".
            If Aktiv(i).Checked = True And (Filter(i).Text = "" Or InStr(DateiName, Filter(i).Text) > 0) Then
                ' Copies outside 1 to 99, or non-numbers, fall back to 1. For example, "0" and
                ' "abc" both give 1.
                If Not Integer.TryParse(Exemplare(i).Text, Kopien) OrElse Kopien < 1 OrElse Kopien > 99 Then Kopien = 1
                Try
                    If Chk_Trennblatt.Checked = True Then DruckeTrennblatt(Drucker(i))
                    ' Printer name and file path are quoted because they may contain spaces. The
                    ' copy count goes in as, for example, "2x".
                    Dim Druck As Process = Process.Start(txt_AnwendungSumatra.Text, "-print-to """ & Drucker(i) & """ -print-settings """ & Kopien & "x"" -silent """ & DieDatei & """")
                    ' The wait blocks the UI thread until the viewer exits. This makes the exit
                    ' code available and lets the file be moved afterwards.
                    Druck.WaitForExit()
                    ' Only exit code 0 counts as handed over.
                    Uebergeben = (Druck.ExitCode = 0)
                    If TrBl(i).Checked = True Then DruckeTrennblatt(Drucker(i))
                Catch ex As Exception
                    Uebergeben = False
                End Try
                If Uebergeben = True Then
                    Lab_ZaehlerGedruckt.Text = CStr(Val(Lab_ZaehlerGedruckt.Text) + 1)
                    ' The print counter is written to the INI at once, so it survives a crash
                    ' between saves.
                    SchreibeIniWerte(New Dictionary(Of String, String) From {{Lab_ZaehlerGedruckt.Name, Lab_ZaehlerGedruckt.Text}})
                    Historie(DateiName & " an " & Drucker(i) & " übergeben (" & Kopien & " Exemplar(e))")
                Else
                    DruckWarErfolgreich = False
                    Historie(DateiName & " konnte nicht an " & Drucker(i) & " übergeben werden")
                End If
            End If
        Next

        ' Ein fehlerhaftes Dokument kommt in den Fehler-Ordner, damit es nicht wieder gedruckt wird.
        If DruckWarErfolgreich = False And txt_Error.Text <> "" Then
            Directory.CreateDirectory(txt_Error.Text)
            ' FreierName keeps an existing file in the error folder from being overwritten.
            ' Without an error folder, a failed file stays in the inbound folder and is tried
            ' again on the next pass.
            File.Move(DieDatei, FreierName(txt_Error.Text, DateiName))
            Historie(DateiName & " nach " & txt_Error.Text & " verschoben")
        End If
    End Sub

    ''' <summary>
    ''' The shared PrintDocument2 is pointed at the given printer before each separator page, so
    ''' each page goes to the printer of its own set.
    ''' </summary>
    Private Sub DruckeTrennblatt(Drucker As String)
        PrintDocument2.PrinterSettings.PrinterName = Drucker
        PrintDocument2.Print()
    End Sub

    Private Sub PrintDocument2_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        ' Prints the text of StatusBlattText, wrapped and clipped to the page margins, as one
        ' page.
        e.Graphics.DrawString(StatusBlattText.Text, StatusBlattText.Font, Brushes.Black, e.MarginBounds)
    End Sub

    ' Nach dem Druck: archivieren [A], bei gleichem Namen umbenennen [R], gezippt ablegen [Z] oder löschen [D].
    Private Sub Aufraeumen(DieDatei As String)
        Dim DateiName As String = Mid(DieDatei, InStrRev(DieDatei, "\") + 1)
        ' A read-only file stays in place without chk_Schreibschutz, and it will be printed again
        ' on the next pass. With the setting, the attribute is cleared so Delete and Move can
        ' proceed.
        If (File.GetAttributes(DieDatei) And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
            If chk_Schreibschutz.Checked = False Then
                Historie(DateiName & " ist schreibgeschützt und bleibt im Inbound-Ordner")
                Exit Sub
            End If
            File.SetAttributes(DieDatei, FileAttributes.Normal)
        End If

        If chk_Archivieren.Checked = False Then
            ' Without archiving, the file is removed outright.
            File.Delete(DieDatei)
            Historie("[D] " & DateiName & " gelöscht")
            Exit Sub
        End If

        Directory.CreateDirectory(Txt_ProtectionPfad.Text)
        ' Zipped files keep their full name plus ".gz"; for example, "a.pdf" becomes "a.pdf.gz".
        Dim Endung As String = If(chk_EsSollGezipptWerden.Checked, ".gz", "")
        Dim Ziel As String = FreierName(Txt_ProtectionPfad.Text, DateiName & Endung)
        ' The [R] entry appears only when FreierName had to number the name; for example, when
        ' "a.pdf" is already archived, the file becomes "1_a.pdf".
        If Ziel <> Txt_ProtectionPfad.Text & "\" & DateiName & Endung Then Historie("[R] " & DateiName & " umbenannt in " & Mid(Ziel, InStrRev(Ziel, "\") + 1))

        If chk_EsSollGezipptWerden.Checked = True Then
            ' Closing the GZipStream also closes the FileStream from File.Create. The source is
            ' deleted only after both streams are closed.
            Using Quelle As FileStream = File.OpenRead(DieDatei), Gezippt As New GZipStream(File.Create(Ziel), CompressionMode.Compress)
                Quelle.CopyTo(Gezippt)
            End Using
            File.Delete(DieDatei)
            Historie("[Z] " & DateiName & " komprimiert nach " & Ziel)
        Else
            File.Move(DieDatei, Ziel)
            Historie("[A] " & DateiName & " archiviert nach " & Ziel)
        End If
    End Sub

    ' Pfad im Ordner für Name; ein Name, der dort schon steht, bekommt eine Nummer davor (1_Name, 2_Name, ...).
    Private Function FreierName(Ordner As String, Name As String) As String
        Dim Ziel As String = Ordner & "\" & Name
        Dim Nr As Integer = 0
        ' Numbers are tried from 1 upward until a free name is found. For example, when "a.pdf"
        ' and "1_a.pdf" exist, the result is "2_a.pdf".
        Do While File.Exists(Ziel)
            Nr += 1
            Ziel = Ordner & "\" & Nr & "_" & Name
        Loop
        Return Ziel
    End Function

    ''' <summary>
    ''' Sends one message from txt_Sender with subject txt_Betreff and returns True on success.
    ''' Either outcome is logged, so callers can decide whether to clear or retry.
    ''' </summary>
    Private Function SendeEMAil(Benutzer As String, Empfaenger As String, Nachricht As String, Server As String, Anhang As String) As Boolean
        Try
            Using Mail As New Net.Mail.MailMessage(txt_Sender.Text, Empfaenger, txt_Betreff.Text, Nachricht)
                If EMailAdr1 <> "" Then Mail.CC.Add(EMailAdr1)
                If EMailAdr2 <> "" Then Mail.CC.Add(EMailAdr2)
                If Anhang <> "" Then Mail.Attachments.Add(New Net.Mail.Attachment(Anhang))
                ' A non-numeric txt_Port makes CInt throw, and the Catch then reports the send as
                ' failed.
                Dim Smtp As New Net.Mail.SmtpClient(Server, CInt(txt_Port.Text))
                ' Credentials are set only when a user name is given; otherwise the message is
                ' sent without them.
                If Benutzer <> "" Then Smtp.Credentials = New Net.NetworkCredential(Benutzer, txt_Kennwort.Text)
                Smtp.Send(Mail)
            End Using
            Historie("EMail an " & Empfaenger & " gesendet")
            Return True
        Catch ex As Exception
            Historie("EMail an " & Empfaenger & " nicht gesendet: " & ex.Message)
            Statustext.Text = " EMail-Versand fehlgeschlagen!"
            Return False
        End Try
    End Function

    ' Ein Prüfinterval, das keine positive ganze Zahl ist, wird nicht übernommen.
    Private Sub SetzeInterval()
        Dim Minuten As Integer
        If Integer.TryParse(txt_IntervalInbound.Text, Minuten) AndAlso Minuten > 0 Then
            ' Minutes are turned into milliseconds; for example, 15 gives 900000.
            PruefInterval.Interval = Minuten * 60000
        Else
            Statustext.Text = " Prüfinterval """ & txt_IntervalInbound.Text & """ ist keine positive ganze Zahl und wurde nicht übernommen!"
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' The interval is applied before the timer starts, so the first tick already uses the
        ' current setting.
        If RadioButton1.Checked = True Then SetzeInterval()
        PruefInterval.Enabled = RadioButton1.Checked
        Blinker.Enabled = RadioButton1.Checked
        ' The indicator is reset to dark red on every switch. While on, Blinker alternates it with
        ' green.
        AutoBlinker.BackColor = Color.DarkRed
        Historie(If(RadioButton1.Checked, "Automatik ein", "Automatik aus"))
    End Sub

    ''' <summary>
    ''' The timer tick and the manual Button21 both run the same pass.
    ''' </summary>
    Private Sub PruefInterval_Tick(sender As Object, e As EventArgs) Handles PruefInterval.Tick, Button21.Click
        HolePDFs()
    End Sub

    Private Sub Blinker_Tick(sender As Object, e As EventArgs) Handles Blinker.Tick
        AutoBlinker.BackColor = If(AutoBlinker.BackColor = Color.DarkRed, Color.LimeGreen, Color.DarkRed)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' The CC addresses are copied from their boxes first, so SpeichereIni writes the edited
        ' values.
        EMailAdr1 = TextBox7.Text
        EMailAdr2 = TextBox8.Text
        SpeichereIni()
        File.WriteAllText(Application.StartupPath & "\Eigener.txt", Txt_Eigenertext.Text)
        ' A changed interval takes effect at once, without switching automatic mode off and on.
        SetzeInterval()
        Historie("Einstellungen gespeichert")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Width = If(Width < 1280, 1280, 766)
    End Sub

    Private Sub But_SetPDF_Click(sender As Object, e As EventArgs) Handles But_SetPDF.Click, But_TxtRtf.Click, But_EMail.Click
        Dim Knoepfe() As Button = {But_SetPDF, But_TxtRtf, But_EMail}
        Dim Seitenpaneele() As Panel = {Pan_SetPDF, Pan_Pfade, Pan_EMail}
        For i As Integer = 0 To 2
            ' All three side panels share one position. Only the pressed button's panel is shown,
            ' and only that button is highlighted.
            Seitenpaneele(i).Location = New Point(782, 58)
            Seitenpaneele(i).Visible = Knoepfe(i) Is sender
            Knoepfe(i).BackColor = If(Knoepfe(i) Is sender, Color.PaleGoldenrod, Color.LightSteelBlue)
        Next
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button18.Click, Button15.Click, Button9.Click
        ' Each button picks the text box it fills. Any sender other than Button5, Button18 or
        ' Button15 — that is, Button9 — fills txt_Error.
        Dim Ziel As TextBox = If(sender Is Button5, Txt_InboundPfad, If(sender Is Button18, Txt_ProtectionPfad, If(sender Is Button15, Txt_TrennVor, txt_Error)))
        FolderBrowserDialog1.SelectedPath = Ziel.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then Ziel.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then txt_AnwendungSumatra.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' ChrW(0) as the password character shows the password as plain text, so each click
        ' toggles between hidden and shown.
        txt_Kennwort.PasswordChar = If(txt_Kennwort.PasswordChar = "*"c, ChrW(0), "*"c)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txt_Aktionsliste.Text = GetFileContents(Application.StartupPath & "\XTools.tmp")
    End Sub

    Private Sub chk_EsSollGezipptWerden_CheckedChanged(sender As Object, e As EventArgs) Handles chk_EsSollGezipptWerden.CheckedChanged
        Label27.Text = If(chk_EsSollGezipptWerden.Checked, "EIN", "AUS")
    End Sub

    ' Mit opt_Eigener liegt der eigene Text über dem Standardtext, und die EMail trägt ihn.
    Private Sub opt_Eigener_CheckedChanged(sender As Object, e As EventArgs) Handles opt_Eigener.CheckedChanged, Txt_Eigenertext.TextChanged
        Txt_Eigenertext.Visible = opt_Eigener.Checked
        ' Also runs on each TextChanged of the own text, so txt_Nachrichtentext follows the typing
        ' while opt_Eigener is on.
        Txt_Eigenertext.BringToFront()
        If opt_Eigener.Checked = True Then txt_Nachrichtentext.Text = Txt_Eigenertext.Text
    End Sub

    ' Tagesbericht: einmal zur eingestellten Uhrzeit senden, dann leeren.
    Private Sub timer_Tagesbericht_Tick(sender As Object, e As EventArgs) Handles timer_Tagesbericht.Tick
        Label46.Text = Format(Now, "Short time")
        ' The time must equal the text exactly, for example "17:30". A failed send is retried on
        ' later ticks within that minute. After a successful send the report is empty, so it is
        ' not sent twice.
        If opt_immerTagesbericht.Checked = True And Tagesbericht <> "" And Format(Now, "HH:mm") = txt_ZeitpunktTagesberichtSenden.Text Then
            If SendeEMAil(txt_Benutzer.Text, txt_SendTo.Text, Tagesbericht, txt_MailServer.Text, "") = True Then Tagesbericht = ""
        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click, Button13.Click, Button14.Click
        ' Button13 and Button14 test the two CC addresses, and any other sender tests txt_SendTo.
        ' SendeEMAil still adds the CC addresses to every test.
        Dim Empfaenger As String = If(sender Is Button13, TextBox7.Text, If(sender Is Button14, TextBox8.Text, txt_SendTo.Text))
        If SendeEMAil(txt_Benutzer.Text, Empfaenger, "Test-EMail von PDF XTools Butler", txt_MailServer.Text, "") = True Then
            MsgBox("Die Test-EMail an " & Empfaenger & " wurde versendet.", MsgBoxStyle.Information, "EMail-Test")
        Else
            MsgBox("Die Test-EMail an " & Empfaenger & " konnte nicht versendet werden.", MsgBoxStyle.Exclamation, "EMail-Test")
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The report is drawn as a single page and clipped to the margins, since no further pages
        ' are requested.
        e.Graphics.DrawString("Tagesbericht" & vbCrLf & vbCrLf & Tagesbericht, Font, Brushes.Black, e.MarginBounds)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click, BeliebigePDFAnzeigenToolStripMenuItem.Click
        If OpenPDFFile.ShowDialog() = DialogResult.OK Then Process.Start(txt_AnwendungSumatra.Text, """" & OpenPDFFile.FileName & """")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click, SuchenImArchivOrdnerToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = Txt_ProtectionPfad.Text
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Process.Start(txt_AnwendungSumatra.Text, """" & OpenFileDialog1.FileName & """")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, BeendenToolStripMenuItem.Click
        ' Closing needs an explicit Yes, both from the button and from the tray menu.
        If MsgBox("Soll das Programm wirklich beendet werden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Beenden") = MsgBoxResult.Yes Then Close()
    End Sub

    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' With the tray option, minimizing hides the window, so only the tray icon remains.
        If Chk_Systemtray.Checked = True And WindowState = FormWindowState.Minimized Then Hide()
    End Sub

    Private Sub NormalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalToolStripMenuItem.Click, NotifyIcon1.DoubleClick
        WindowState = FormWindowState.Normal
        ' Unter Mono kommt der neue Zustand erst über die Nachrichtenschleife; vorher würde Resize wieder verbergen.
        Do While WindowState = FormWindowState.Minimized
            Application.DoEvents()
        Loop
        Show()
    End Sub

    Private Sub HistoryLoeschenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistoryLoeschenToolStripMenuItem.Click
        File.WriteAllText(Application.StartupPath & "\XTools.tmp", "")
        txt_Aktionsliste.Text = ""
    End Sub

    ' Die Schalter im Systemtray-Menü und die Einstellungen, die sie spiegeln, in gleicher Reihenfolge.
    Private Function TraySchalter() As ToolStripMenuItem()
        Return {MeldungenSofortVersendenToolStripMenuItem, SofortToolStripMenuItem, MalTäglichToolStripMenuItem, EmailTextvorgabeToolStripMenuItem, EmailEigentextToolStripMenuItem,
                AutostartToolStripMenuItem, ArchivierenToolStripMenuItem, LöschenErlaubenToolStripMenuItem, ZippenToolStripMenuItem}
    End Function

    Private Function TrayEinstellungen() As Control()
        ' Same order as TraySchalter, so index i pairs each menu entry with the setting it
        ' mirrors.
        Return {chk_MeldungAnAdmin, opt_Sofortversand, opt_immerTagesbericht, opt_Vorgabe, opt_Eigener, Chk_Startautomatik, chk_Archivieren, chk_Schreibschutz, chk_EsSollGezipptWerden}
    End Function

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim Schalter() As ToolStripMenuItem = TraySchalter()
        Dim Gespiegelt() As Object = TrayEinstellungen()
        For i As Integer = 0 To Schalter.Length - 1
            ' Each time the menu opens, the check marks are refreshed from the current settings.
            Schalter(i).Checked = Gespiegelt(i).Checked
        Next
    End Sub

    Private Sub TraySchalter_Click(sender As Object, e As EventArgs) Handles MeldungenSofortVersendenToolStripMenuItem.Click, SofortToolStripMenuItem.Click, MalTäglichToolStripMenuItem.Click,
            EmailTextvorgabeToolStripMenuItem.Click, EmailEigentextToolStripMenuItem.Click, AutostartToolStripMenuItem.Click, ArchivierenToolStripMenuItem.Click,
            LöschenErlaubenToolStripMenuItem.Click, ZippenToolStripMenuItem.Click
        ' The clicked entry's position in TraySchalter selects the setting with the same position.
        Dim Einstellung As Object = TrayEinstellungen()(Array.IndexOf(TraySchalter(), sender))
        ' Ein Optionsfeld wird gewählt, ein Kontrollkästchen umgeschaltet.
        Einstellung.Checked = TypeOf Einstellung Is RadioButton OrElse Not Einstellung.Checked
        ' The menu entry takes on the new state at once, without waiting for the next Opening.
        sender.Checked = Einstellung.Checked
    End Sub

End Class
