Public Module ModuleDateConvert

    ''' <summary>
    ''' Milliseconds since 1970-01-01 UTC. A Date of kind Local or Unspecified (such as Now) is
    ''' taken as local time.
    ''' </summary>
    Public Function ConvertDateToUtcMs(ByVal d As Date) As Long
        Return (d.ToUniversalTime() - New Date(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).Ticks \ TimeSpan.TicksPerMillisecond
    End Function

End Module
