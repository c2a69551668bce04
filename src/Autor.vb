' Infofenster: Programmname, Version und Copyright.
Public Class Autor
    Inherits Programmhinweisfenster

    Public Sub New()
        Hinweis.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString & vbCrLf & My.Application.Info.Copyright
        Text = "Info"
    End Sub
End Class
