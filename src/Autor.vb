' Infofenster: Programmname, Version und Copyright.
Public Class Autor
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Dim Info As New Label With {.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.Copyright, .Location = New Point(12, 12), .Size = New Size(320, 50)}
        Dim OK As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(257, 70)}
        Controls.AddRange({Info, OK})
        AcceptButton = OK
        Text = "Info"
        ClientSize = New Size(344, 105)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
    End Sub
End Class
