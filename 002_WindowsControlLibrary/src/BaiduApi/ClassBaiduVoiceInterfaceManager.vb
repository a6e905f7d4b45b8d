Imports System.Configuration
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace BaiduApi

    ''' <summary>Baidu speech recognition: an OAuth access token from the two keys, then whole recordings sent as JSON.</summary>
    Public Class ClassBaiduVoiceInterfaceManager

        ' The service's addresses; a host's config may name others (appSettings BaiduTokenUrl and BaiduVoiceUrl).
        Public Shared Property TokenUrl As String = If(ConfigurationManager.AppSettings("BaiduTokenUrl"), "https://openapi.baidu.com/oauth/2.0/token")
        ''' <summary>
        ''' The app setting is used whenever its key is present; only a missing key, for which
        ''' AppSettings gives Nothing, falls back to the built-in address.
        ''' </summary>
        Public Shared Property VoiceUrl As String = If(ConfigurationManager.AppSettings("BaiduVoiceUrl"), "http://vop.baidu.com/server_api")

        Private apiKey As String
        Private secretKey As String
        ''' <summary>
        ''' InitConnect must succeed before BatchVoiceConvert, which sends whatever token this holds
        ''' without checking it.
        ''' </summary>
        Private accessToken As String = ""

        Public Sub New(ByVal apiKey As String, ByVal secretKey As String)
            Me.apiKey = apiKey
            Me.secretKey = secretKey
        End Sub

        Public Sub InitConnect()
            Try
                Using client As New WebClient()
                    client.Encoding = Encoding.UTF8
                    client.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                    ' The two keys go as a form body, escaped so that characters such as & or = in
                    ' a key cannot split the form fields.
                    Dim reply As String = client.UploadString(TokenUrl, String.Format("grant_type=client_credentials&client_id={0}&client_secret={1}",
                        Uri.EscapeDataString(apiKey), Uri.EscapeDataString(secretKey)))
                    ' A reply without access_token makes the indexer give Nothing, so ToString
                    ' throws; the catch below logs it and the previous token stays.
                    accessToken = JObject.Parse(reply)("access_token").ToString()
                End Using
            Catch ex As Exception
                ' Failure is only logged, not reported to the caller.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "InitConnect")
            End Try
        End Sub

        Public Function BatchVoiceConvert(ByVal format As EnumBaiduVoiceFormat, ByVal rate As EnumBaiduVoiceSampleRate, ByVal audio As Byte()) As ClassBaiduVoiceConvertResult
            Try
                Dim request As New JObject()
                request("format") = format.ToString()
                ' The enum's number is sent, for example 8000 for either 8 kHz member; format goes
                ' by its name, pcm or wav.
                request("rate") = CInt(rate)
                request("channel") = 1
                request("cuid") = Environment.MachineName
                request("token") = accessToken
                ' len is the raw byte count before Base64: 16000 bytes of audio give 16000 for len
                ' and 21336 characters in speech.
                request("len") = audio.Length
                request("speech") = Convert.ToBase64String(audio)
                Using client As New WebClient()
                    client.Encoding = Encoding.UTF8
                    client.Headers(HttpRequestHeader.ContentType) = "application/json"
                    ' Formatting.None sends the JSON on one line without indentation.
                    Return JsonConvert.DeserializeObject(Of ClassBaiduVoiceConvertResult)(client.UploadString(VoiceUrl, request.ToString(Formatting.None)))
                End Using
            Catch ex As Exception
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "BatchVoiceConvert")
                ' A failed request still yields a result, with err_no -1 and the exception's text,
                ' so callers can test success instead of catching.
                Return New ClassBaiduVoiceConvertResult With {.err_no = -1, .err_msg = ex.Message}
            End Try
        End Function

    End Class

End Namespace
