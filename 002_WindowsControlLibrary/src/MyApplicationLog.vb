Namespace My
    ''' <summary>
    ''' My.Application is one object per thread, and so is its Log. On Mono each Log opens its own
    ''' FileLogTraceListener on the same file, and the second thread that logs gets a sharing
    ''' violation (an IOException out of WriteEntry or WriteException). All threads share one Log here.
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
