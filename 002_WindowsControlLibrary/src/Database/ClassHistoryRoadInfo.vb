Namespace Voice
    ''' <summary>
    ''' 历史线路，表HistoryRoadInfo的一行
    ''' </summary>
    Public Class ClassHistoryRoadInfo
        Public Property createDate As DateTime
        Public Property startDate As DateTime
        Public Property endDate As DateTime
        ''' <summary>
        ''' The text properties start as empty strings, so a record filled only in part still
        ''' supplies every text parameter to ClassHistoryRoadInfoManager.Insert.
        ''' </summary>
        Public Property departure As String = ""
        Public Property destination As String = ""
        Public Property distance As Double
        ''' <summary>秒</summary>
        Public Property duration As Int32
        ''' <summary>叫车索引</summary>
        Public Property roadName As String = ""
        ''' <summary>每点8字节：经度、纬度各4字节Single</summary>
        Public Property roadPoints As Byte() = New Byte() {}
        ''' <summary>乘客电话</summary>
        Public Property terminalid As String = ""
        Public Property vehicleno As String = ""
        Public Property details As String = ""
        Public Property send_Company As String = ""

        ''' <summary>
        ''' The points figure is the byte count divided by 8 using integer division. For example, 80
        ''' bytes gives 10 points, and a trailing incomplete 4-byte fragment gives 10 as well.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return String.Format("roadName:{0},terminalid:{1},vehicleno:{2},departure:{3},destination:{4},distance:{5},duration:{6},points:{7},details:{8},send_Company:{9}", roadName, terminalid, vehicleno, departure, destination, distance, duration, roadPoints.Length \ 8, details, send_Company)
        End Function
    End Class
End Namespace
