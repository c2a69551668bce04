' Declares the designer-maintained half of a partial Windows Forms form: its controls, dialogs,
' timers and print documents, plus one Win32 import for writing INI-file entries. Every control
' field is Friend WithEvents. Event handlers in the class can therefore bind with Handles clauses,
' and they move to a new object whenever the field is reassigned. Several fields form numbered
' sets: combo boxes, filter text boxes and copy-count text boxes indexed 0 to 3, and checkboxes
' indexed 1 to 3. Each index can be treated as one slot across those sets.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls. Assigning a
    ''' new object to a WithEvents field detaches the Handles-bound handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents Button2 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents chk_Loggen As CheckBox
    Friend WithEvents chk_Archivieren As CheckBox
    Friend WithEvents Txt_TrennVor As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    ''' <summary>
    ''' With the project's default Windows Forms imports, this is a Windows Forms Timer. Its Tick is
    ''' raised on the UI thread, so a handler can touch the form's controls directly. Tick fires
    ''' only while Enabled is True.
    ''' </summary>
    Friend WithEvents PruefInterval As Timer
    Friend WithEvents txt_IntervalInbound As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Statustext As ToolStripStatusLabel
    Friend WithEvents txt_AnwendungSumatra As TextBox
    Friend WithEvents Button15 As Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Button16 As Button
    Friend WithEvents Chk_Startautomatik As CheckBox
    Friend WithEvents Button18 As Button
    Friend WithEvents Txt_ProtectionPfad As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents OpenPDFFile As OpenFileDialog
    Friend WithEvents Pan_SetPDF As Panel
    Friend WithEvents But_SetPDF As Button
    Friend WithEvents But_TxtRtf As Button
    Friend WithEvents But_EMail As Button
    Friend WithEvents Pan_Pfade As Panel
    Friend WithEvents AutoBlinker As Panel
    ''' <summary>
    ''' Blinker, PruefInterval, IntervalTXTRTF and IntervallEMail are four separate Timer objects.
    ''' Each keeps its own Interval and Enabled state, so starting or stopping one leaves the others
    ''' unaffected.
    ''' </summary>
    Friend WithEvents Blinker As Timer
    Friend WithEvents IntervalTXTRTF As Timer
    Friend WithEvents IntervallEMail As Timer
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents OPT_AnwendungSumatra As RadioButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents Button1 As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents chk_MeldungAnAdmin As CheckBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Button13 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Button14 As Button
    Friend WithEvents Pan_EMail As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents txt_Nachrichtentext As TextBox
    Friend WithEvents txt_SendTo As TextBox
    Friend WithEvents Pan_Zip As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Button19 As Button
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents Button20 As Button
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents Button22 As Button
    Friend WithEvents But_Zippen As Button
    Friend WithEvents txt_Aktionsliste As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Lab_ZaehlerGedruckt As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Lab_Druckerfehler As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button26 As Button
    Friend WithEvents CheckBox6 As CheckBox
    Friend WithEvents Button25 As Button
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents Button17 As Button
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Button10 As Button
    Friend WithEvents chk_SendTo As CheckBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Label30 As Label
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents opt_Eigener As RadioButton
    Friend WithEvents opt_Vorgabe As RadioButton
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents txt_MailServer As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txt_Kennwort As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents txt_Benutzer As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents txt_Port As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents txt_Betreff As TextBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents txt_Sender As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents chk_Schreibschutz As CheckBox
    Friend WithEvents chk_DateiZugriffsFehler As CheckBox
    Friend WithEvents chk_ProgrammFehler As CheckBox
    Friend WithEvents chk_DateiFehler As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txt_DrFilter1 As TextBox
    ''' <summary>
    ''' Visual Basic names are case-insensitive. com_Dr0/com_Dr1 and Com_Dr2/Com_Dr3 are therefore
    ''' one naming pattern, and code may spell them either way. Slot 0's combo box pairs with
    ''' txt_DrFilter0 and txt_Exemplare0, and so on up to slot 3.
    ''' </summary>
    Friend WithEvents com_Dr0 As ComboBox
    Friend WithEvents Txt_InboundPfad As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Label37 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents chk_Drucker3 As CheckBox
    Friend WithEvents chk_Drucker2 As CheckBox
    ''' <summary>
    ''' chk_Drucker checkboxes exist only for slots 1 to 3. Slot 0's combo box, filter box and
    ''' copy-count box have no matching checkbox here.
    ''' </summary>
    Friend WithEvents chk_Drucker1 As CheckBox
    Friend WithEvents Com_Dr3 As ComboBox
    Friend WithEvents Label44 As Label
    Friend WithEvents txt_DrFilter3 As TextBox
    Friend WithEvents Com_Dr2 As ComboBox
    Friend WithEvents Label43 As Label
    Friend WithEvents txt_DrFilter2 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents txt_DrFilter0 As TextBox
    Friend WithEvents com_Dr1 As ComboBox
    Friend WithEvents Label50 As Label
    Friend WithEvents txt_Error As TextBox
    Friend WithEvents Button9 As Button
    ''' <summary>
    ''' The viewer type is declared with its full namespace. The form therefore needs that library's
    ''' assembly referenced at build time and present at run time.
    ''' </summary>
    Friend WithEvents DocumentViewer2 As Gnostice.Documents.Controls.WinForms.DocumentViewer
    Friend WithEvents lab_SeitenzahlViewer As Label
    Friend WithEvents Button21 As Button
    Friend WithEvents Label52 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents txt_Exemplare0 As TextBox
    Friend WithEvents Chk_Trennblatt As CheckBox
    Friend WithEvents Chk_TrBl3 As CheckBox
    Friend WithEvents Chk_TrBl2 As CheckBox
    Friend WithEvents Chk_TrBl1 As CheckBox
    ''' <summary>
    ''' Chk_TrBlStd sits beside Chk_TrBl1 to Chk_TrBl3. That makes four checkboxes in this set,
    ''' while the drucker checkbox set has only three.
    ''' </summary>
    Friend WithEvents Chk_TrBlStd As CheckBox
    Friend WithEvents StatusBlattText As TextBox
    ''' <summary>
    ''' PrintDocument1 and PrintDocument2 are separate objects. Each carries its own
    ''' PrinterSettings, DefaultPageSettings and PrintPage handlers, so settings made on one do not
    ''' affect a job printed through the other.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents Label55 As Label
    Friend WithEvents txt_Exemplare3 As TextBox
    Friend WithEvents Label54 As Label
    Friend WithEvents txt_Exemplare2 As TextBox
    Friend WithEvents Label53 As Label
    Friend WithEvents txt_Exemplare1 As TextBox
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument

    ''' <summary>
    ''' Declare Ansi with the A alias marshals all four strings to the system ANSI code page.
    ''' Characters outside that code page cannot be written faithfully. The function returns nonzero
    ''' on success and zero on failure. Because it is Private, only Form1 can call it, though this
    ''' includes every partial part of the class.
    ''' </summary>
    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

End Class
