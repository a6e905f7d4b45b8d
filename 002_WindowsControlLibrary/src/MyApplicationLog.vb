Namespace My
    ''' <summary>
    ''' One Log for all threads: My.Application is one object per thread, and on Mono a second
    ''' Log cannot open the same log file.
    ''' </summary>
    Partial Friend Class MyApplication
        Private Shared ReadOnly sharedLog As New Logging.Log()

        Public Shadows ReadOnly Property Log As Logging.Log
            Get
                Return sharedLog
            End Get
        End Property
    End Class
End Namespace
