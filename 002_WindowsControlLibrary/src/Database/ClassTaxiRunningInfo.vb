Namespace Voice
    ''' <summary>
    ''' 营运记录，表TaxiRunningInfo的一行
    ''' </summary>
    Public Class ClassTaxiRunningInfo
        ''' <summary>
        ''' createDate is the column ClassTaxiRunningInfoManager.Update's time window filters on;
        ''' beginDate and endDate are stored but not used there.
        ''' </summary>
        Public Property beginDate As DateTime
        Public Property endDate As DateTime
        Public Property createDate As DateTime
        Public Property startAddr As String = ""
        Public Property endAddr As String = ""
        Public Property vehicleNo As String = ""
        Public Property terminalID As String = ""
        ''' <summary>企业ID</summary>
        Public Property yingYunZheng As String = ""
        ''' <summary>乘客电话</summary>
        Public Property zhiGeZheng As String = ""
        ''' <summary>
        ''' Coordinates and amounts are Decimal and go to the database as decimal parameters.
        ''' </summary>
        Public Property startLat As Decimal
        Public Property startLng As Decimal
        Public Property endLat As Decimal
        Public Property endLng As Decimal
        Public Property countDistance As Decimal
        Public Property tradeFei As Decimal
        Public Property currentCarNumber As Decimal
        Public Property extendFei As Decimal
        Public Property loadOffDistance As Decimal
        ''' <summary>
        ''' Insert stores tradeType as its Integer value.
        ''' </summary>
        Public Property tradeType As EnumTaxiPayMode
        ''' <summary>
        ''' Insert writes weiTimeSecond as is; yingYunID below is UInt32 and is widened to Long on
        ''' insert and when Update matches it, so every unsigned value fits a signed parameter.
        ''' </summary>
        Public Property weiTimeSecond As Int32
        ''' <summary>电召号（叫车索引）</summary>
        Public Property dianZhaoID As Integer
        ''' <summary>车辆序号</summary>
        Public Property yingYunID As UInt32
        ''' <summary>乘客评价，由ClassTaxiRunningInfoManager.Update写入</summary>
        Public Property pingJia As EnumPingJiaQi
    End Class
End Namespace
