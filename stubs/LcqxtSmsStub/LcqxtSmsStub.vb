' Stand-in for the Lcqxt SMS gateway's HTTP interface (sms.aspx; the outside service behind the library's
' LcqxtSms.ClassLcqxtSmsManager). On 127.0.0.1 it takes a POST (form) or GET with
'   action=send&userid=&account=&password=&mobile=&content=&sendTime=&extno=
' appends the message to the outbox file, one tab-separated line per message:
'   task number, time received, userid, account, mobile(s), content (line breaks written as \n)
' and answers with the gateway's XML reply:
'   <returnsms><returnstatus>Success</returnstatus><message>ok</message><remainpoint>..</remainpoint>
'   <taskID>..</taskID><successCounts>..</successCounts></returnsms>
' remainpoint counts down from the balance it was started with, one point per mobile number.
' A request without mobile or content, or with another action, gets returnstatus Faild and the reason.
Imports System.IO
Imports System.Net
Imports System.Security
Imports System.Text

Public Class LcqxtSmsStub
    Implements IDisposable

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly outboxFile As String
    Private remainPoints As Integer
    Private taskCount As Integer

    Public Sub New(port As Integer, outboxFile As String, points As Integer)
        Me.outboxFile = outboxFile
        Me.remainPoints = points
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
                Dim form = context.Request.QueryString
                If context.Request.HttpMethod = "POST" Then
                    Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                        form = Web.HttpUtility.ParseQueryString(reader.ReadToEnd(), Encoding.UTF8)
                    End Using
                End If
                Dim bytes = Encoding.UTF8.GetBytes(Send(form))
                context.Response.ContentType = "text/xml;charset=utf-8"
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            Catch ex As Exception
                Console.WriteLine(ex)
                context.Response.StatusCode = 500
                context.Response.Close()
            End Try
        Loop
    End Sub

    Private Function Send(form As Specialized.NameValueCollection) As String
        Dim mobiles = If(form("mobile"), "").Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        If form("action") <> "send" Then Return Reply("Faild", "action error", 0, 0)
        If mobiles.Length = 0 Then Return Reply("Faild", "mobile is empty", 0, 0)
        If String.IsNullOrEmpty(form("content")) Then Return Reply("Faild", "content is empty", 0, 0)
        SyncLock listener
            taskCount += 1
            remainPoints -= mobiles.Length
            Dim content = form("content").Replace(vbCrLf, "\n").Replace(vbLf, "\n").Replace(vbCr, "\n")
            File.AppendAllText(outboxFile, String.Join(ControlChars.Tab, {taskCount.ToString(), DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"),
                form("userid"), form("account"), String.Join(",", mobiles), content}) & vbLf, New UTF8Encoding(False))
            Return Reply("Success", "ok", taskCount, mobiles.Length)
        End SyncLock
    End Function

    Private Function Reply(status As String, message As String, taskId As Integer, count As Integer) As String
        Return String.Format("<?xml version=""1.0"" encoding=""utf-8"" ?><returnsms><returnstatus>{0}</returnstatus><message>{1}</message>" &
            "<remainpoint>{2}</remainpoint><taskID>{3}</taskID><successCounts>{4}</successCounts></returnsms>",
            status, SecurityElement.Escape(message), remainPoints, taskId, count)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

End Class
