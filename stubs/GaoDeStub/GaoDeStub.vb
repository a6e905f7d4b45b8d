' Stand-in for GaoDe's (AMap) reverse geocoding web service, v3/geocode/regeo (the outside service behind
' the library's GaoDe.ClassGetGaoDeAddrSync). It answers GET ...?key=...&location=LNG,LAT
' on 127.0.0.1 in the service's JSON form from the table of places and roads in places.txt beside it:
'   {"status":"1","info":"OK","infocode":"10000","regeocode":{"formatted_address":<nearest place>,
'    "roads":[{"id","name","direction","distance","location"}, ...]}}
' with the roads within 1000 m, nearest first, each with its distance in metres
' and the direction (北, 东北, 东 ...) in which it lies from the point. A location that is not two numbers
' gets {"status":"0","info":"INVALID_PARAMS","infocode":"20000"}.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Class GaoDeStub
    Implements IDisposable

    Private Class Row
        Public Kind As String
        Public Lng As Double
        Public Lat As Double
        Public Name As String
    End Class

    Private ReadOnly listener As New HttpListener()
    Private ReadOnly rows As New List(Of Row)

    Public Sub New(port As Integer, placesFile As String)
        For Each line In File.ReadAllLines(placesFile, Encoding.UTF8)
            Dim f = line.Split(ControlChars.Tab)
            If line.StartsWith("#") OrElse f.Length < 4 Then Continue For
            rows.Add(New Row With {.Kind = f(0), .Lng = Double.Parse(f(1), CultureInfo.InvariantCulture),
                     .Lat = Double.Parse(f(2), CultureInfo.InvariantCulture), .Name = f(3)})
        Next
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
                Dim reply = Regeo(context.Request.QueryString("location"))
                Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(Newtonsoft.Json.Formatting.None))
                context.Response.ContentType = "application/json;charset=UTF-8"
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            Catch ex As Exception
                Console.WriteLine(ex)
                context.Response.StatusCode = 500
                context.Response.Close()
            End Try
        Loop
    End Sub

    Private Function Regeo(location As String) As JObject
        Dim lngLat = If(location, "").Split(","c)
        Dim lng, lat As Double
        If lngLat.Length <> 2 OrElse Not Double.TryParse(lngLat(0), NumberStyles.Float, CultureInfo.InvariantCulture, lng) OrElse
                Not Double.TryParse(lngLat(1), NumberStyles.Float, CultureInfo.InvariantCulture, lat) Then
            Return New JObject From {{"status", "0"}, {"info", "INVALID_PARAMS"}, {"infocode", "20000"}}
        End If
        Dim place = rows.Where(Function(r) r.Kind = "place").OrderBy(Function(r) Distance(lng, lat, r)).First()
        Dim roads As New JArray()
        For Each road In rows.Where(Function(r) r.Kind = "road" AndAlso Distance(lng, lat, r) <= 1000).OrderBy(Function(r) Distance(lng, lat, r))
            roads.Add(New JObject From {
                {"id", "road" & rows.IndexOf(road)},
                {"name", road.Name},
                {"direction", Direction(lng, lat, road)},
                {"distance", Distance(lng, lat, road).ToString("0.######", CultureInfo.InvariantCulture)},
                {"location", String.Format(CultureInfo.InvariantCulture, "{0:0.000000},{1:0.000000}", road.Lng, road.Lat)}})
        Next
        Return New JObject From {{"status", "1"}, {"info", "OK"}, {"infocode", "10000"},
            {"regeocode", New JObject From {{"formatted_address", place.Name}, {"roads", roads}}}}
    End Function

    ' Metres on a local flat approximation of the earth, good for the few kilometres a town spans.
    Private Shared Function Distance(lng As Double, lat As Double, r As Row) As Double
        Dim dx = (r.Lng - lng) * Math.Cos(lat * Math.PI / 180) * 111320
        Dim dy = (r.Lat - lat) * 110540
        Return Math.Round(Math.Sqrt(dx * dx + dy * dy), 1)
    End Function

    Private Shared Function Direction(lng As Double, lat As Double, r As Row) As String
        Dim dx = (r.Lng - lng) * Math.Cos(lat * Math.PI / 180)
        Dim dy = r.Lat - lat
        Dim degrees = (Math.Atan2(dx, dy) * 180 / Math.PI + 360) Mod 360
        Return {"北", "东北", "东", "东南", "南", "西南", "西", "西北"}(CInt(Math.Floor((degrees + 22.5) / 45)) Mod 8)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

End Class
