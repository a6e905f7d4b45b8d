' Stand-in for Baidu's speech recognition service (the outside service behind the library's
' BaiduApi.ClassBaiduVoiceInterfaceManager). It serves, on 127.0.0.1, the two requests the library sends:
'   POST .../oauth/2.0/token   grant_type=client_credentials&client_id=API_KEY&client_secret=SECRET_KEY
'       the key pair it was started with gets {"access_token":..., "expires_in":2592000};
'       any other pair gets HTTP 401 {"error":"invalid_client","error_description":...}
'   POST .../server_api        JSON {format, rate, channel, cuid, token, len, speech (base64)}
'       the audio is recognised by Debian's pocketsphinx (pocketsphinx_continuous, US English model):
'       sox reads it as the request names it (pcm: raw 16-bit mono at `rate`; wav: the file's own header)
'       and resamples it to the model's 16 kHz; the reply is {"err_no":0,"err_msg":"success.","sn":...,
'       "result":["recognised words"]} or err_no/err_msg: 3302 unknown token, 3311 rate, 3312 format,
'       3301 nothing recognised.
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class BaiduVoiceStub
    Implements IDisposable

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly apiKey As String
    Private ReadOnly secretKey As String
    Private ReadOnly tokens As New HashSet(Of String)

    Public Sub New(port As Integer, apiKey As String, secretKey As String)
        Me.apiKey = apiKey
        Me.secretKey = secretKey
        listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Try
                Dim body As String
                Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                    body = reader.ReadToEnd()
                End Using
                Dim status As Integer = 200
                Dim reply As JObject
                If context.Request.Url.AbsolutePath.EndsWith("/oauth/2.0/token") Then
                    reply = Token(body, status)
                Else
                    reply = Recognise(JObject.Parse(body))
                End If
                Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(Newtonsoft.Json.Formatting.None))
                context.Response.StatusCode = status
                context.Response.ContentType = "application/json"
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            Catch ex As Exception
                Console.WriteLine(ex)
                context.Response.StatusCode = 500
                context.Response.Close()
            End Try
        Loop
    End Sub

    Private Function Token(body As String, ByRef status As Integer) As JObject
        Dim form = Web.HttpUtility.ParseQueryString(body)
        If form("grant_type") = "client_credentials" AndAlso form("client_id") = apiKey AndAlso form("client_secret") = secretKey Then
            Dim newToken = Guid.NewGuid().ToString("N")
            SyncLock tokens
                tokens.Add(newToken)
            End SyncLock
            Return New JObject From {{"access_token", newToken}, {"expires_in", 2592000}}
        End If
        status = 401
        Return New JObject From {{"error", "invalid_client"},
            {"error_description", If(form("client_id") = apiKey, "Client authentication failed", "unknown client id")}}
    End Function

    Private Function Recognise(request As JObject) As JObject
        Dim reply As New JObject From {{"sn", Guid.NewGuid().ToString("N")}}
        Dim known As Boolean
        SyncLock tokens
            known = tokens.Contains(CStr(request("token")))
        End SyncLock
        Dim format = CStr(request("format"))
        Dim rate = CInt(request("rate"))
        If Not known Then
            Return Answer(reply, 3302, "Authentication failed.")
        ElseIf rate <> 8000 AndAlso rate <> 16000 Then
            Return Answer(reply, 3311, "param rate invalid.")
        ElseIf format <> "pcm" AndAlso format <> "wav" Then
            Return Answer(reply, 3312, "param format invalid.")
        End If
        Dim words = RunPocketsphinx(Convert.FromBase64String(CStr(request("speech"))), format, rate)
        If words = "" Then Return Answer(reply, 3301, "speech quality error.")
        reply("result") = New JArray(words)
        Return Answer(reply, 0, "success.")
    End Function

    Private Shared Function Answer(reply As JObject, errNo As Integer, errMsg As String) As JObject
        reply("err_no") = errNo
        reply("err_msg") = errMsg
        Return reply
    End Function

    ' sox turns the audio into 16 kHz 16-bit mono (the US English model's rate), pocketsphinx prints the words.
    Private Shared Function RunPocketsphinx(audio As Byte(), format As String, rate As Integer) As String
        Dim input = Path.GetTempFileName()
        Dim wav = input & ".wav"
        Try
            File.WriteAllBytes(input, audio)
            Dim inputType = If(format = "wav", "-t wav", String.Format("-t raw -r {0} -e signed-integer -b 16 -c 1", rate))
            Run("sox", String.Format("{0} ""{1}"" -r 16000 -e signed-integer -b 16 -c 1 ""{2}""", inputType, input, wav))
            Return String.Join(" ", Run("pocketsphinx_continuous", String.Format("-infile ""{0}""", wav)).
                Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries)).Trim()
        Finally
            File.Delete(input)
            File.Delete(wav)
        End Try
    End Function

    Private Shared Function Run(program As String, arguments As String) As String
        Dim info As New ProcessStartInfo(program, arguments) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using p = Process.Start(info)
            Dim errorText = p.StandardError.ReadToEndAsync()
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New Exception(program & " failed: " & errorText.Result)
            Return output
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

End Class
