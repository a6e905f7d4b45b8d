Namespace Mapx
    ''' <summary>A map point: X is the longitude, Y the latitude, in degrees.</summary>
    Public Class MMapPoint
        Public Property X As Double
        Public Property Y As Double

        Public Sub New(ByVal x As Double, ByVal y As Double)
            Me.X = x
            Me.Y = y
        End Sub
    End Class

    ''' <summary>Which datum coordinates are in. notGoogleSate: the offset map datum (GCJ-02) of maps other than the satellite view.</summary>
    Public Enum EnumIsGoogleMap
        notGoogleSate = 0
    End Enum

    ''' <summary>Plain coordinate maths on the WGS-84 sphere (distances in km) and the GCJ-02 map offset.</summary>
    Public Module ModuleMapx
        Private Const earthRadiusKm As Double = 6371.004
        Private Const a As Double = 6378245.0
        Private Const ee As Double = 0.0066934216229659433

        ''' <summary>Great-circle distance in km between two points given as longitude, latitude.</summary>
        Public Function GetDistance(ByVal lng1 As Double, ByVal lat1 As Double, ByVal lng2 As Double, ByVal lat2 As Double) As Double
            Dim radLat1 As Double = lat1 * Math.PI / 180
            Dim radLat2 As Double = lat2 * Math.PI / 180
            Dim dLat As Double = radLat2 - radLat1
            Dim dLng As Double = (lng2 - lng1) * Math.PI / 180
            Dim h As Double = Math.Sin(dLat / 2) ^ 2 + Math.Cos(radLat1) * Math.Cos(radLat2) * Math.Sin(dLng / 2) ^ 2
            Return 2 * earthRadiusKm * Math.Asin(Math.Min(1, Math.Sqrt(h)))
        End Function

        ''' <summary>
        ''' The corners of the box reaching distance km from the point in each direction, clockwise from the
        ''' north-west: (min lng, max lat), (max lng, max lat), (max lng, min lat), (min lng, min lat).
        ''' </summary>
        Public Function GetDegreeCoordinates(ByVal lng As Double, ByVal lat As Double, ByVal distance As Double, ByVal pointCount As Integer) As MMapPoint()
            Dim dLat As Double = distance / earthRadiusKm * 180 / Math.PI
            Dim dLng As Double = dLat / Math.Cos(lat * Math.PI / 180)
            Return New MMapPoint() {New MMapPoint(lng - dLng, lat + dLat), New MMapPoint(lng + dLng, lat + dLat), New MMapPoint(lng + dLng, lat - dLat), New MMapPoint(lng - dLng, lat - dLat)}
        End Function

        ''' <summary>Takes a GCJ-02 point back to GPS (WGS-84) coordinates, in place. Points outside China have no offset.</summary>
        Public Sub DeCorrectLngLat(ByVal isGoogleMap As EnumIsGoogleMap, ByRef lng As Double, ByRef lat As Double)
            If IsOutOfChina(lng, lat) Then
                Return
            End If
            Dim offLng As Double
            Dim offLat As Double
            GetOffset(lng, lat, offLng, offLat)
            lng -= offLng
            lat -= offLat
        End Sub

        Private Function IsOutOfChina(ByVal lng As Double, ByVal lat As Double) As Boolean
            Return lng < 72.004 OrElse lng > 137.8347 OrElse lat < 0.8293 OrElse lat > 55.8271
        End Function

        ''' <summary>The GCJ-02 offset (degrees) at a WGS-84 point.</summary>
        Private Sub GetOffset(ByVal lng As Double, ByVal lat As Double, ByRef offLng As Double, ByRef offLat As Double)
            Dim x As Double = lng - 105.0
            Dim y As Double = lat - 35.0
            Dim dLat As Double = -100.0 + 2.0 * x + 3.0 * y + 0.2 * y * y + 0.1 * x * y + 0.2 * Math.Sqrt(Math.Abs(x))
            dLat += (20.0 * Math.Sin(6.0 * x * Math.PI) + 20.0 * Math.Sin(2.0 * x * Math.PI)) * 2.0 / 3.0
            dLat += (20.0 * Math.Sin(y * Math.PI) + 40.0 * Math.Sin(y / 3.0 * Math.PI)) * 2.0 / 3.0
            dLat += (160.0 * Math.Sin(y / 12.0 * Math.PI) + 320 * Math.Sin(y * Math.PI / 30.0)) * 2.0 / 3.0
            Dim dLng As Double = 300.0 + x + 2.0 * y + 0.1 * x * x + 0.1 * x * y + 0.1 * Math.Sqrt(Math.Abs(x))
            dLng += (20.0 * Math.Sin(6.0 * x * Math.PI) + 20.0 * Math.Sin(2.0 * x * Math.PI)) * 2.0 / 3.0
            dLng += (20.0 * Math.Sin(x * Math.PI) + 40.0 * Math.Sin(x / 3.0 * Math.PI)) * 2.0 / 3.0
            dLng += (150.0 * Math.Sin(x / 12.0 * Math.PI) + 300.0 * Math.Sin(x / 30.0 * Math.PI)) * 2.0 / 3.0
            Dim radLat As Double = lat / 180.0 * Math.PI
            Dim magic As Double = 1 - ee * Math.Sin(radLat) ^ 2
            Dim sqrtMagic As Double = Math.Sqrt(magic)
            offLat = (dLat * 180.0) / ((a * (1 - ee)) / (magic * sqrtMagic) * Math.PI)
            offLng = (dLng * 180.0) / (a / sqrtMagic * Math.Cos(radLat) * Math.PI)
        End Sub
    End Module
End Namespace
