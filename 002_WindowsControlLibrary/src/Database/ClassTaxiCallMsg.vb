Namespace Voice
    ''' <summary>
    ''' 叫车信息，表TaxiCallMsg的一行
    ''' </summary>
    <Serializable()> _
    Public Class ClassTaxiCallMsg
        Public Property sn As Integer
        Public Property callPhone As String = ""
        Public Property depAddr As String = ""
        Public Property destAddr As String = ""
        Public Property depLng As Double
        Public Property depLat As Double
        Public Property destLng As Double
        Public Property destLat As Double
        Public Property callSrc As EnumAccessDeviceType
        Public Property callType As EnumTaxiCallType
        ''' <summary>
        ''' Defaults to the moment the object is constructed; ReadTaxiCallMsg overwrites it with the
        ''' stored callDate, and yuYueDate is handled the same way.
        ''' </summary>
        Public Property callDate As DateTime = Now
        Public Property callContent As String = ""
        Public Property oprState As EnumDatabaseOprState
        Public Property isAcked As EnumTaxiCallAckResult
        Public Property companyID As String = ""
        Public Property personCount As Byte
        Public Property yuYueDate As DateTime = Now
        Public Property xiaoFei As Byte
        Public Property navDistance As Decimal
        Public Property ackVno As String = ""
        ''' <summary>
        ''' Stored as Integer, but ClassTaxiCallMsgManager looks rows up by a UShort callID, so only
        ''' 0 to 65535 can be found that way, while its Update may write negative status values such
        ''' as -2.
        ''' </summary>
        Public Property callID As Integer

        ''' <summary>
        ''' Covers only identifiers, addresses, source, type, time and ack state for logging;
        ''' coordinates, content and fees are left out.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return String.Format("sn:{0},callPhone:{1},depAddr:{2},destAddr:{3},callSrc:{4},callType:{5},callDate:{6},isAcked:{7},companyID:{8},callID:{9}", sn, callPhone, depAddr, destAddr, callSrc, callType, callDate, isAcked, companyID, callID)
        End Function
    End Class
End Namespace
