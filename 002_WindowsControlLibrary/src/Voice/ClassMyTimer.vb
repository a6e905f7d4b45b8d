Namespace Voice
    ''' <summary>A System.Timers.Timer that carries what its Elapsed handler needs: the call index in name, the sender's arguments in tag.</summary>
    Public Class ClassMyTimer
        Inherits System.Timers.Timer

        Public Sub New(ByVal interval As Double)
            MyBase.New(interval)
            AutoReset = False
        End Sub

        Public Property name As String
        Public Property tag As Object
        ''' <summary>1 voice grab, 2 non-voice grab.</summary>
        Public Property flag As Integer
        Public Property transObj As Object
    End Class
End Namespace
