Imports System.IO
Imports System.Windows.Shell
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports System.ComponentModel
Imports System.IO.Compression
Imports System.Management
Imports Gnostice.Documents
Imports Gnostice.Documents.UI.WinForms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds at most 1001 file names, indices 0 to 1000.
    ''' </summary>
    Dim LArray(1000) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Registered first, so exceptions on the UI thread in the later load steps reach
        ' GeneralErrorHandler.
        AddHandler Application.ThreadException, AddressOf GeneralErrorHandler

        Dim assemblies As Reflection.Assembly
        Dim assemblyName As Reflection.AssemblyName
        assemblies = System.Reflection.Assembly.GetExecutingAssembly()
        assemblyName = assemblies.GetName()
        Dim Pfad As String
        Pfad = Application.StartupPath
        Debug.Print(Pfad)

        Initialisieren()

        Framework.ActivateLicense("YOUR-LICENSE-KEY")

        Dim AppVersion As String = assemblyName.Version.ToString()
        Me.Text = "PDF xTools Butler V1.0.0.22"

        If File.Exists(Pfad & "\Firmenlogo.JPG") Then
            PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
            PictureBox1.BackgroundImage = Image.FromFile(Pfad & "\Firmenlogo.JPG")
        Else
        End If

        ' Created empty when absent, so the file exists from the first start on.
        If Not File.Exists(Application.StartupPath & "\Eigener.txt") Then
            Dim stream As FileStream = File.Create(Application.StartupPath & "\Eigener.txt")
            stream.Close()
            stream.Dispose()
        End If

        'INI-Datei anlegen beim Start der Anwendung:
        If File.Exists(Application.StartupPath & "\XTools.INI") Then
            ' Form auf die richtige große Bekommen.
            Width = 766
            LadeINI()
        Else
            ' Meldung "Es wurden noch keine Programmeinstellungen vorgenommen."
            ' Dieses ist nur beim ersten Programmstart der Hinweis.
            Programmhinweisfenster.ShowDialog()
            MsgBox("Es wurden noch keine Programmeinstellungen vorgenommen!" & vbCrLf & "Bitte zu allererst alle Einstellungen vornehmen.", MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.YesNo, "Hinweis")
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

            ' Defaults are written to the INI and then read back through LadeINI, so a first start
            ' takes the same loading path as later starts.
            SpeichereIni()
            ' Hier das Form einschalten und die Arbeiten erledigen.
            If File.Exists(Application.StartupPath & "\XTools.INI") Then
                ' Form auf die richtige große Bekommen.
                Width = 766
                LadeINI()
            Else
                ' The wider form is only used when the INI still does not exist after saving.
                Width = 1280
            End If
        End If

        Label46.Text = Format(Now, "Short time")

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

        For Each strPrt In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            com_Dr0.Items.Add(strPrt)
            com_Dr1.Items.Add(strPrt)
            Com_Dr2.Items.Add(strPrt)
            Com_Dr3.Items.Add(strPrt)

            ' The default printer name comes from a fresh PrintDocument. selIndex stays 0 when no
            ' match is found, which selects the first printer.
            If CStr(com_Dr0.Items.Item(i)) = pd.PrinterSettings.PrinterName Then
                selIndex = i
            End If
            i += 1
        Next strPrt

        com_Dr0.SelectedIndex = selIndex
        ' Only lists 1 to 3 get a blank entry, so those can be set to no printer; com_Dr0 always
        ' names a real printer.
        com_Dr1.Items.Add("           ")
        Com_Dr2.Items.Add("           ")
        Com_Dr3.Items.Add("           ")
        ' Read after SelectedIndex is set, so this is the default printer's name.
        StandartDrucker = com_Dr0.Text

        txt_Aktionsliste.Text = GetFileContents(Application.StartupPath & "\XTools.tmp")

        Dim Dietag As String = ""
        Dim Meldung As String = ""

        MyBase.Show()
        Me.Update()
        ' Dietag and Meldung are empty here, so the entry reads "[ Programmneustart  ]" after the
        ' date and time.
        addToTxtFileStr(Application.StartupPath & "\XTools.tmp", Format(Now, "ddd, d MMM yyyy") & " " & Format(Now, "Short time") & "  [ Programmneustart " & Dietag & Meldung & " ]", True, False)
        ' Reloaded so the list shows the restart entry just written.
        txt_Aktionsliste.Text = GetFileContents(Application.StartupPath & "\XTools.tmp")

        If Chk_Startautomatik.Checked = False Then
            Autor.ShowDialog()
        Else
            RadioButton1.Checked = True ' Inboundprozess sofort starten!
        End If

        txt_Nachrichtentext.Text = VorgabeHinweisText

        ' The daily report timer is always enabled, whichever sending option is chosen.
        timer_Tagesbericht.Enabled = True
        HoleDWSchl()
    End Sub

    Private Sub HolePDFs()
        Dim DieDatei As String

        ' With Seiten above 50 the pass is skipped without touching PruefInterval, so the timer
        ' keeps running and tries again on its next tick.
        If Seiten > 50 Then Exit Sub
        ' The timer is stopped for the whole pass so that a tick cannot start a second pass while
        ' DoEvents lets messages through. It is re-enabled at the end, since the empty Catch lets
        ' every exception fall through to that line.
        PruefInterval.Enabled = False

        ' ReDim clears the names left over from the previous pass.
        ReDim LArray(1000)

        Try
            Dim Verzeichnis As String = Txt_InboundPfad.Text

            ' A trailing backslash is removed except on a drive root, so "D:\IN\" becomes "D:\IN"
            ' while "C:\" (length 3) stays as it is.
            If Verzeichnis.EndsWith("\") And (Verzeichnis.Length > 3) Then Verzeichnis = Verzeichnis.Substring(0, Verzeichnis.Length - 1)
            Dim TagesOrdner As New DirectoryInfo(Verzeichnis)
            Dim aFiles As FileInfo() = TagesOrdner.GetFiles(DateiTypen)

            Dim lFile As FileInfo
            Dim IZ As Integer = 0
            For Each lFile In aFiles
                LArray(IZ) = lFile.Name
                Application.DoEvents()
                IZ = IZ + 1
            Next lFile

            Dim iZaehler As Integer
            iZaehler = 0
            ' Do...Loop While runs the body once even when IZ is 0. LArray(0) is then empty, and
            ' the Trim check skips it.
            Do
                DieDatei = Txt_InboundPfad.Text & "\" & LArray(iZaehler)

                If Trim(LArray(iZaehler)) <> "" Then
                    DruckeDokumenteInListe(DieDatei)
                    ' Aufraeumen is only called for a file whose DruckeDokumenteInListe call set
                    ' DruckWarErfolgreich.
                    If DruckWarErfolgreich = True Then Call Aufraeumen(DieDatei)
                End If
                Application.DoEvents()
                iZaehler = iZaehler + 1
            Loop While iZaehler < IZ

            'Suche abgeschlossen ( Verzeichnis) .'
            Dim Druckersätze As String
            Druckersätze = ""
            If chk_Drucker0.Checked = True Then Druckersätze = Druckersätze & com_Dr0.Text & vbCrLf
            If chk_Drucker1.Checked = True Then Druckersätze = Druckersätze & com_Dr1.Text & vbCrLf
            If chk_Drucker2.Checked = True Then Druckersätze = Druckersätze & Com_Dr2.Text & vbCrLf
            If chk_Drucker3.Checked = True Then Druckersätze = Druckersätze & Com_Dr3.Text & vbCrLf

            ' IZ counts the files found, not the files printed, so the count in the message
            ' includes files whose print failed. No message is built when the folder was empty.
            If chk_SendTo.Checked = True And Val(IZ) > 0 Then ' E-Mail versenden.
                If opt_Vorgabe.Checked = True Then
                    ' The standard text is rebuilt only with opt_Vorgabe. With opt_Eigener,
                    ' whatever is already in txt_Nachrichtentext is used unchanged.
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
                            ' When sending at once is not chosen, each pass adds one line to
                            ' Tagesbericht instead of sending a mail.
                            Tagesbericht = Tagesbericht & "Es sind " & Format(IZ, "##0") & " neue PDF-Dokumente am " & Format(Now, "ddd, d MMM yyyy") & " " & Format(Now, "short time") & " eingegangen." & vbCrLf
                        End If
                    End If
                End If
            End If

            Statustext.Text = " Warte auf neue Druckaufträge!"
        Catch ex As Exception

        Finally

        End Try
        HoleDWSchl()
        PruefInterval.Enabled = True
    End Sub

End Class
