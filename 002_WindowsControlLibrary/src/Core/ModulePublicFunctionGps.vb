Imports WindowsControlLibrary.Voice

''' <summary>
''' Filters applied in turn to a driven track before it is stored as a route. Each keeps the first
''' and the last point.
''' </summary>
Partial Public Module ModulePublicFunction
    ''' <summary>Largest step in degrees between two points of a track; a longer step is a GPS jump.</summary>
    Private Const maxStepDegree As Double = 0.05
    ''' <summary>Headings closer than this (degrees) count as the same direction.</summary>
    Private Const sameAngle As Double = 5
    ''' <summary>Slopes (lat/lng) closer than this count as one straight line.</summary>
    Private Const sameK As Double = 0.05

    ''' <summary>Drops a point whose heading equals both the kept point before it and the point after it: driving straight on.</summary>
    Public Function FilterByAngle(ByVal points As List(Of ClassSendMsg)) As List(Of ClassSendMsg)
        Return FilterMiddle(points, Function(prev, cur, nxt) AngleDiff(prev.MyRecAngel, cur.MyRecAngel) < sameAngle AndAlso AngleDiff(cur.MyRecAngel, nxt.MyRecAngel) < sameAngle)
    End Function

    ''' <summary>Drops a point whose longitude jumps more than maxStepDegree from the kept point before it.</summary>
    Public Function FilterByLng(ByVal points As List(Of ClassSendMsg)) As List(Of ClassSendMsg)
        Return FilterMiddle(points, Function(prev, cur, nxt) Math.Abs(cur.MyRecLongtitude - prev.MyRecLongtitude) > maxStepDegree)
    End Function

    ''' <summary>Drops a point whose latitude jumps more than maxStepDegree from the kept point before it.</summary>
    Public Function FilterByLat(ByVal points As List(Of ClassSendMsg)) As List(Of ClassSendMsg)
        Return FilterMiddle(points, Function(prev, cur, nxt) Math.Abs(cur.MyRecLatitude - prev.MyRecLatitude) > maxStepDegree)
    End Function

    ''' <summary>Drops a point that lies on the straight line (same slope K) from the kept point before it to the point after it.</summary>
    Public Function FilterByK(ByVal points As List(Of ClassSendMsg)) As List(Of ClassSendMsg)
        Return FilterMiddle(points, Function(prev, cur, nxt) Math.Abs(Math.Atan2(cur.MyRecLatitude - prev.MyRecLatitude, cur.MyRecLongtitude - prev.MyRecLongtitude) -
                                                               Math.Atan2(nxt.MyRecLatitude - cur.MyRecLatitude, nxt.MyRecLongtitude - cur.MyRecLongtitude)) < sameK)
    End Function

    Private Function FilterMiddle(ByVal points As List(Of ClassSendMsg), ByVal isDropped As Func(Of ClassSendMsg, ClassSendMsg, ClassSendMsg, Boolean)) As List(Of ClassSendMsg)
        If points Is Nothing OrElse points.Count < 3 Then Return points
        Dim result As New List(Of ClassSendMsg)
        result.Add(points(0))
        For i As Integer = 1 To points.Count - 2
            If Not isDropped(result(result.Count - 1), points(i), points(i + 1)) Then
                result.Add(points(i))
            End If
        Next
        result.Add(points(points.Count - 1))
        Return result
    End Function

    Private Function AngleDiff(ByVal a As Double, ByVal b As Double) As Double
        Dim d As Double = Math.Abs(a - b) Mod 360
        Return Math.Min(d, 360 - d)
    End Function
End Module

''' <summary>Track helpers.</summary>
Public Module ModuleFuctions
    ''' <summary>The length in kilometres of the track through points, in their order.</summary>
    Public Function GetDistanceFromSmList(ByVal points As List(Of ClassSendMsg)) As Double
        Dim distance As Double = 0
        If points Is Nothing Then Return distance
        For i As Integer = 1 To points.Count - 1
            distance += Mapx.ModuleMapx.GetDistance(points(i - 1).MyRecLongtitude, points(i - 1).MyRecLatitude, points(i).MyRecLongtitude, points(i).MyRecLatitude)
        Next
        Return distance
    End Function
End Module
