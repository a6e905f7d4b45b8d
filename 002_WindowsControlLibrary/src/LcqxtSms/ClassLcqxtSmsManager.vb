Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Serialization

Namespace LcqxtSms

    ''' <summary>Sends a text message through the Lcqxt SMS gateway (sms.aspx, action=send).</summary>
    Public Class ClassLcqxtSmsManager

        ' The gateway's address; a host's config may name another (appSettings LcqxtSmsUrl).
        Public Shared Property SmsUrl As String = If(ConfigurationManager.AppSettings("LcqxtSmsUrl"), "http://www.lcqxt.com/sms.aspx")

        Public Function SendSms(ByVal customerId As Integer, ByVal userName As String, ByVal password As String, ByVal mobile As String,
                                ByVal content As String, ByVal userState As Object) As ClassLcqxtReturnsms
            Try
                Using client As New WebClient()
                    client.Encoding = Encoding.UTF8
                    ' The header marks the body as form fields; the Encoding set above makes
                    ' UploadString send the body as UTF-8.
                    client.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                    ' Each text field is percent-escaped, so an & or = in the password or message
                    ' cannot split the form; customerId is an integer and needs no escaping.
                    ' sendTime and extno are sent empty.
                    Dim body As String = String.Format("action=send&userid={0}&account={1}&password={2}&mobile={3}&content={4}&sendTime=&extno=",
                        customerId, Uri.EscapeDataString(userName), Uri.EscapeDataString(password), Uri.EscapeDataString(mobile), Uri.EscapeDataString(content))
                    Dim reply As String = client.UploadString(SmsUrl, body)
                    ' A reply whose root is not returnsms makes Deserialize throw, which ends in
                    ' the Catch below; the Object result reaches the return type by implicit
                    ' conversion.
                    Return New XmlSerializer(GetType(ClassLcqxtReturnsms)).Deserialize(New StringReader(reply))
                End Using
            Catch ex As Exception
                ' Failures are logged and not rethrown.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "SendSms")
            End Try
            ' Reached only after an exception, so Nothing means the send or the reply failed, and
            ' callers must test for it.
            Return Nothing
        End Function

    End Class

End Namespace
