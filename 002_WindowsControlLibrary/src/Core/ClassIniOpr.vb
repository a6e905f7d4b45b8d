Imports System.IO
Imports System.Text

''' <summary>
''' An INI file in the application folder: New("Voice") is Voice.ini with the section [Voice],
''' one "key=value" line per setting.
''' </summary>
Public Class ClassIniOpr
    ''' <summary>
    ''' Full path of name.ini in the application folder.
    ''' </summary>
    Private iniFile As String
    Private sectionName As String
    ''' <summary>
    ''' Each read-modify-write below holds this lock, so calls on one instance never interleave; it
    ''' is per instance, so two instances for the same name do not share it.
    ''' </summary>
    Private fileLock As New Object

    Public Sub New(ByVal name As String)
        sectionName = name
        iniFile = Path.Combine(My.Application.Info.DirectoryPath, name & ".ini")
    End Sub

    ''' <summary>Creates the file if needed and adds an empty key for each member of enumType that it lacks.</summary>
    Public Sub InitIniFile(ByVal enumType As Type)
        Try
            SyncLock fileLock
                ' Existing values are kept: a file holding A=1 and an enum with A and B end up as
                ' A=1 and B=.
                Dim values As Dictionary(Of String, String) = ReadAll()
                For Each key As String In [Enum].GetNames(enumType)
                    If Not values.ContainsKey(key) Then
                        values.Add(key, "")
                    End If
                Next
                ' WriteAll rewrites the whole file from this section's keys alone, so other
                ' sections and comment lines in the file are dropped.
                WriteAll(values)
            End SyncLock
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "InitIniFile:" & iniFile)
        End Try
    End Sub

    ''' <summary>The value of key, or defaultValue ("" for Nothing) when the file has no such key.</summary>
    Public Function ReadINI(ByVal key As String, ByVal defaultValue As String) As String
        Try
            SyncLock fileLock
                Dim values As Dictionary(Of String, String) = ReadAll()
                ' Keys match without regard to case, because ReadAll builds the dictionary with
                ' OrdinalIgnoreCase.
                If values.ContainsKey(key) Then
                    Return values(key)
                End If
            End SyncLock
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReadINI:" & iniFile)
        End Try
        ' Reached when the key is missing or reading threw; a key present with an empty value
        ' returns that empty value, not the default.
        If defaultValue Is Nothing Then Return ""
        Return defaultValue
    End Function

    ''' <summary>Returns 1 when written, 0 on failure.</summary>
    Public Function WriteINI(ByVal key As String, ByVal value As String) As Long
        Try
            SyncLock fileLock
                Dim values As Dictionary(Of String, String) = ReadAll()
                ' The indexer adds the key or replaces its value.
                values(key) = value
                WriteAll(values)
            End SyncLock
            Return 1
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "WriteINI:" & iniFile)
        End Try
        Return 0
    End Function

    ''' <summary>The keys of this object's section, in file order.</summary>
    Private Function ReadAll() As Dictionary(Of String, String)
        ' Keys that differ only in case share one entry, and the later line in the file wins.
        Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        If Not File.Exists(iniFile) Then Return values
        Dim inSection As Boolean = False
        For Each rawLine As String In File.ReadAllLines(iniFile, Encoding.UTF8)
            Dim line As String = rawLine.Trim()
            ' Each header switches the state, so a section name appearing twice contributes the
            ' keys of both parts.
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), sectionName, StringComparison.OrdinalIgnoreCase)
            ElseIf inSection AndAlso line.Contains("=") AndAlso Not line.StartsWith(";") Then
                Dim eq As Integer = line.IndexOf("="c)
                ' The split is at the first equals sign, so values may hold more: "Url = a=b"
                ' reads as key Url, value a=b.
                values(line.Substring(0, eq).Trim()) = line.Substring(eq + 1).Trim()
            End If
        Next
        Return values
    End Function

    Private Sub WriteAll(ByVal values As Dictionary(Of String, String))
        Dim lines As New List(Of String)
        lines.Add("[" & sectionName & "]")
        For Each kv As KeyValuePair(Of String, String) In values
            lines.Add(kv.Key & "=" & kv.Value)
        Next
        ' Written as UTF-8 without a byte order mark, and read back as UTF-8 by ReadAll.
        File.WriteAllLines(iniFile, lines, New UTF8Encoding(False))
    End Sub
End Class
