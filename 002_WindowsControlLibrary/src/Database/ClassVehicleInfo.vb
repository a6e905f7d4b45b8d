Namespace Voice
    ''' <summary>
    ''' 车辆信息，表VehicleInfo的一行
    ''' </summary>
    Public Class ClassVehicleInfo
        ''' <summary>
        ''' Filled by ClassVehicleInfoManager from the same-named columns; NULL text columns come
        ''' back as empty strings.
        ''' </summary>
        Public Property Vsn As Integer
        Public Property VehicleNO As String = ""
        Public Property TId As String = ""
        Public Property OwnerMobileTelephone As String = ""
    End Class
End Namespace
