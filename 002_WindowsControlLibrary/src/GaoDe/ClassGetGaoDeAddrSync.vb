Imports System.Configuration
Imports System.Globalization
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json

Namespace GaoDe

    ''' <summary>GaoDe reverse geocoding: the address and the roads at a point.</summary>
    Public Class ClassGetGaoDeAddrSync

        ' The service's address; a host's config may name another (appSettings GaoDeRegeoUrl).
        Public Shared Property RegeoUrl As String = If(ConfigurationManager.AppSettings("GaoDeRegeoUrl"), "http://restapi.amap.com/v3/geocode/regeo")

        ''' <summary>
        ''' Coordinates are formatted with the invariant culture and at most six decimals, so a
        ''' comma-decimal locale cannot split the lng,lat pair; 116.4073963 becomes 116.407396. Only
        ''' the key is escaped.
        ''' </summary>
        Public Function GetAddr(ByVal key As String, ByVal lng As Decimal, ByVal lat As Decimal, ByVal roadLevel As Integer) As GaoDeAddrResult
            Try
                Using client As New WebClient()
                    client.Encoding = Encoding.UTF8
                    Dim url As String = String.Format(CultureInfo.InvariantCulture, "{0}?key={1}&location={2:0.######},{3:0.######}&extensions=all&roadlevel={4}&output=json",
                        RegeoUrl, Uri.EscapeDataString(key), lng, lat, roadLevel)
                    ' A reply reports success with info "OK"; other info values come from the
                    ' service itself.
                    Return JsonConvert.DeserializeObject(Of GaoDeAddrResult)(client.DownloadString(url))
                End Using
            Catch ex As Exception
                ' Any failure, network or JSON, is logged here instead of thrown.
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "GetAddr")
                ' The fallback carries the exception message in info and leaves regeocode Nothing,
                ' so callers must check info before reading regeocode.
                Return New GaoDeAddrResult With {.info = ex.Message}
            End Try
        End Function

    End Class

End Namespace
