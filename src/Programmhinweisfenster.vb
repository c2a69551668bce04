' Hinweisfenster beim ersten Programmstart (noch keine XTools.INI vorhanden).
Public Class Programmhinweisfenster
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Protected, so derived forms can reach it; its 50-pixel height ends above the button at y=70.
    ''' </summary>
    Protected Hinweis As New Label With {.Text = "Es wurden noch keine Programmeinstellungen vorgenommen.", .Location = New Point(12, 12), .Size = New Size(320, 50)}

    Public Sub New()
        Dim OK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(257, 70)}
        Controls.AddRange({Hinweis, OK})
        ' Enter triggers OK, whose DialogResult then closes the dialog when it is shown modally.
        AcceptButton = OK
        Text = "Hinweis"
        ClientSize = New Size(344, 105)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
    End Sub
End Class
