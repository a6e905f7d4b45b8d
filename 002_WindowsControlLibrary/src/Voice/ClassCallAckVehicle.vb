Namespace Voice
    ''' <summary>One driver's grab (司机抢单) of a call, kept for the 3 s round.</summary>
    Public Class ClassCallAckVehicle
        Public Property vno As String = ""
        Public Property ackDate As DateTime
        Public Property tid As String = ""
        Public Property lng As Decimal
        Public Property lat As Decimal
        Public Property itcp As TITCP
        Public Property oriData As Byte()
        Public Property callIndex As UInt16
        Public Property driverPhoneNum As String = ""
        Public Property callPhoneNum As String = ""
    End Class
End Namespace
