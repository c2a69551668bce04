' Stand-in for the SumatraPDF viewer: hands prints to CUPS's lp
' and shows files with mupdf.
' Print: SumatraPDF.exe -print-to "PRINTER" [-print-settings "Nx"] [-silent] "FILE"
'        runs lp -d PRINTER -n N FILE and exits with lp's exit code.
' View:  SumatraPDF.exe "FILE" starts mupdf FILE and exits 0.
Module SumatraPDF

    Function Main(args As String()) As Integer
        Dim printer As String = Nothing
        Dim copies As String = "1"
        Dim file As String = Nothing

        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "-print-to"
                    i += 1
                    printer = args(i)
                Case "-print-settings"
                    i += 1
                    copies = args(i).Split("x"c)(0)
                Case "-silent"
                Case Else
                    file = args(i).Replace("\", "/")
            End Select
            i += 1
        End While

        If printer Is Nothing Then
            Process.Start(New ProcessStartInfo("mupdf", Quote(file)) With {.UseShellExecute = False})
            Return 0
        End If

        Dim lp = Process.Start(New ProcessStartInfo("lp", "-d " & Quote(printer) & " -n " & copies & " " & Quote(file)) With {.UseShellExecute = False})
        lp.WaitForExit()
        Return lp.ExitCode
    End Function

    Private Function Quote(s As String) As String
        Return """" & s & """"
    End Function

End Module
