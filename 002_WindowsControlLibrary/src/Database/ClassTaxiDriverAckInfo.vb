Namespace Voice
    ''' <summary>
    ''' 司机应答记录，表TaxiDriverAckInfo的一行
    ''' </summary>
    Public Class ClassTaxiDriverAckInfo
        Public Property ackDriverPhone As String = ""
        Public Property ackTid As String = ""
        Public Property ackVno As String = ""
        ''' <summary>
        ''' callId is a UShort, 0 to 65535, the same range as the callID ClassTaxiCallMsgManager
        ''' looks calls up by; the insert widens it to Integer.
        ''' </summary>
        Public Property callId As UShort
        Public Property companyID As String = ""
        Public Property createDate As DateTime
        Public Property callPhoneNum As String = ""
        Public Property callSrc As EnumAccessDeviceType
        Public Property ackLat As Decimal
        Public Property ackLng As Decimal
    End Class
End Namespace
