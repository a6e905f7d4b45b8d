' Stand-in for the voice-box system's server library (VoiceBoxSystem): the terminals it keeps.
Imports VoiceBoxSystem.CommonLib

Namespace DAO

    ''' <summary>
    ''' The terminals the stand-in knows, read from WebRoot/Terminals.txt: one a line,
    ''' "tid,channel,locked" (locked True or False, may be left off), # starts a comment.
    ''' </summary>
    Public Class VoiceBoxCache

        Public Class Terminal
            Public UTChn As Integer
            Public IsLocked As Boolean
        End Class

        Private Shared _terminals As Dictionary(Of String, Terminal)

        Public Shared ReadOnly Property Terminals As Dictionary(Of String, Terminal)
            Get
                If _terminals Is Nothing Then Load()
                Return _terminals
            End Get
        End Property

        ''' <summary>
        ''' Reads Terminals.txt again. No file means no terminals.
        ''' </summary>
        Public Shared Sub Load()
            Dim list As New Dictionary(Of String, Terminal)
            Dim file = AppConfig.WebRoot & "Terminals.txt"
            If IO.File.Exists(file) Then
                For Each line In IO.File.ReadAllLines(file)
                    If line.Trim() = "" OrElse line.TrimStart().StartsWith("#") Then Continue For
                    Dim f = line.Split(","c)
                    list(f(0).Trim()) = New Terminal With {.UTChn = CInt(f(1)), .IsLocked = f.Length > 2 AndAlso CBool(f(2).Trim())}
                Next
            End If
            _terminals = list
        End Sub

        Public Shared Function UTChn(tid As String) As Integer
            Return Terminals(tid).UTChn
        End Function
    End Class

End Namespace
