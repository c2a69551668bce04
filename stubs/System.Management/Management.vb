' Stand-in for System.Management's WMI query "SELECT * FROM Win32_PrintJob" (no WMI on Linux/Mono):
' answered from CUPS by an IPP Get-Jobs request (not-completed jobs) over HTTP.
' One ManagementObject per job: TotalPages = job-impressions, PagesPrinted = job-impressions-completed (0 if not reported).

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            If query Is Nothing OrElse query.IndexOf("Win32_PrintJob", StringComparison.OrdinalIgnoreCase) < 0 Then
                ' Only queries naming Win32_PrintJob work here, and the rest of the query text is
                ' never parsed; the real searcher evaluates any WQL query against WMI.
                Throw New NotSupportedException("Only Win32_PrintJob is supported: " & query)
            End If
            ' Server: CUPS_SERVER (host or host:port, not a socket path), else localhost; port 631
            Dim host As String = Environment.GetEnvironmentVariable("CUPS_SERVER")
            If String.IsNullOrEmpty(host) OrElse host.StartsWith("/") Then host = "localhost"
            If host.IndexOf("/"c) > 0 Then host = host.Substring(0, host.IndexOf("/"c)) ' e.g. "host/version=1.1"
            Dim port As String = "631"
            Dim i As Integer = host.LastIndexOf(":"c)
            If i > 0 AndAlso i > host.LastIndexOf("]"c) AndAlso (host.StartsWith("[") OrElse host.IndexOf(":"c) = i) Then
                port = host.Substring(i + 1) : host = host.Substring(0, i)
            End If

            ' IPP request: version 2.0, operation Get-Jobs (0x000A), request-id 1
            Dim req As New MemoryStream()
            req.Write(New Byte() {2, 0, 0, &HA, 0, 0, 0, 1, 1}, 0, 9) ' ... then operation-attributes group tag
            AddAttr(req, &H47, "attributes-charset", "utf-8")
            AddAttr(req, &H48, "attributes-natural-language", "en")
            AddAttr(req, &H45, "printer-uri", "ipp://" & host & ":" & port & "/")
            AddAttr(req, &H42, "requesting-user-name", Environment.UserName)
            AddAttr(req, &H44, "which-jobs", "not-completed")
            AddAttr(req, &H22, "my-jobs", New Byte() {0})
            AddAttr(req, &H44, "requested-attributes", "job-impressions")
            AddAttr(req, &H44, "", "job-impressions-completed")
            req.WriteByte(3) ' end-of-attributes

            Using wc As New WebClient()
                wc.Headers(HttpRequestHeader.ContentType) = "application/ipp"
                Dim resp As Byte() = wc.UploadData("http://" & host & ":" & port & "/", "POST", req.ToArray())
                Return New ManagementObjectCollection(ParseJobs(resp))
            End Using
        End Function

        Private Shared Sub AddAttr(ms As MemoryStream, tag As Byte, name As String, value As Object)
            Dim n As Byte() = Encoding.UTF8.GetBytes(name)
            Dim v As Byte() = If(TypeOf value Is Byte(), CType(value, Byte()), Encoding.UTF8.GetBytes(CStr(value)))
            ms.WriteByte(tag)
            ms.Write(New Byte() {CByte(n.Length >> 8), CByte(n.Length And &HFF)}, 0, 2)
            ms.Write(n, 0, n.Length)
            ms.Write(New Byte() {CByte(v.Length >> 8), CByte(v.Length And &HFF)}, 0, 2)
            ms.Write(v, 0, v.Length)
        End Sub

        Private Shared Function ParseJobs(b As Byte()) As List(Of ManagementObject)
            If b.Length < 9 Then Throw New InvalidDataException("IPP response too short")
            Dim status As Integer = (CInt(b(2)) << 8) Or b(3)
            If status >= &H400 Then Throw New InvalidOperationException("CUPS Get-Jobs failed, IPP status 0x" & status.ToString("X4"))
            Dim jobs As New List(Of ManagementObject)
            Dim job As ManagementObject = Nothing
            Dim p As Integer = 8
            While p < b.Length
                Dim tag As Byte = b(p) : p += 1
                If tag = 3 Then Exit While ' end-of-attributes
                If tag < &H10 Then ' group delimiter; job-attributes (0x02) starts a new job
                    job = If(tag = 2, New ManagementObject(), Nothing)
                    If job IsNot Nothing Then jobs.Add(job)
                    Continue While
                End If
                Dim nameLen As Integer = (CInt(b(p)) << 8) Or b(p + 1)
                Dim name As String = Encoding.UTF8.GetString(b, p + 2, nameLen)
                p += 2 + nameLen
                Dim valLen As Integer = (CInt(b(p)) << 8) Or b(p + 1)
                p += 2
                If job IsNot Nothing AndAlso tag = &H21 AndAlso valLen = 4 Then ' integer
                    Dim v As Integer = (CInt(b(p)) << 24) Or (CInt(b(p + 1)) << 16) Or (CInt(b(p + 2)) << 8) Or b(p + 3)
                    Select Case name
                        Case "job-impressions" : job.Props("TotalPages") = v
                        Case "job-impressions-completed" : job.Props("PagesPrinted") = v
                    End Select
                End If
                p += valLen
            End While
            Return jobs
        End Function
    End Class

    ''' <summary>
    ''' Unlike the library's collection, this one is not IDisposable and has no Count, so Using
    ''' blocks or counts over it do not compile.
    ''' </summary>
    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject)
        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(list As List(Of ManagementObject))
            items = list
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        ' Like WMI while a job spools: page counts are 0 until CUPS reports them
        Friend ReadOnly Props As New Dictionary(Of String, Object) From {{"TotalPages", 0}, {"PagesPrinted", 0}}

        ''' <summary>
        ''' Only TotalPages and PagesPrinted exist, and any other name throws KeyNotFoundException
        ''' from the dictionary; WMI objects carry every Win32_PrintJob property and throw
        ''' ManagementException for unknown names.
        ''' </summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return Props(propertyName)
            End Get
        End Property
    End Class

End Namespace
