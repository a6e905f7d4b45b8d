Namespace My

    ' One My.Application for all threads. The usual one is made per thread, and on Mono each thread's
    ' My.Application.Log then opens the log file for itself: a second thread writing gets a sharing violation.
    <HideModuleName()>
    Friend Module MyApplicationModule

        Private ReadOnly sharedApplication As New MyApplication()

        Friend ReadOnly Property Application As MyApplication
            Get
                Return sharedApplication
            End Get
        End Property

    End Module

    Friend Class MyApplication
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.ApplicationBase
    End Class

End Namespace
