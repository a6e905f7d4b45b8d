Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>.mem files (a binary-serialized Hashtable), copying values between classes and the GPS track filters.</summary>
Partial Public Module ModulePublicFunction
    ''' <summary>
    ''' Failures are written to the application log under logTag and then dropped, so the caller
    ''' gets no sign that the save did not happen. The caller's mode decides what happens to an
    ''' existing file: FileMode.Create replaces it, and FileMode.CreateNew fails and ends in the
    ''' log.
    ''' </summary>
    Public Sub SaveMemFileFromHashtable(ByVal fileName As String, ByVal table As Hashtable, ByVal logTag As String, ByVal mode As FileMode)
        Try
            Using fs As New FileStream(fileName, mode)
                Dim selector As New SurrogateSelector
                ' The synchronized wrapper's type cannot be named directly, so it is taken from a
                ' throwaway wrapper. Only that wrapper type is routed to SyncHashtableSurrogate,
                ' and plain Hashtables nested in the table serialize normally.
                selector.AddSurrogate(Hashtable.Synchronized(New Hashtable).GetType(), New StreamingContext(StreamingContextStates.All), New SyncHashtableSurrogate)
                Dim bf As New BinaryFormatter() With {.SurrogateSelector = selector}
                bf.Serialize(fs, table)
            End Using
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, logTag)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a synchronized Hashtable as the plain Hashtable of its contents: Mono cannot serialize
    ''' the wrapper itself (PlatformNotSupportedException).
    ''' </summary>
    Private Class SyncHashtableSurrogate
        Implements ISerializationSurrogate

        Public Sub GetObjectData(ByVal obj As Object, ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializationSurrogate.GetObjectData
            Dim table As Hashtable = CType(obj, Hashtable)
            ' The entries are copied under the wrapper's own lock, so a write through the
            ' synchronized wrapper on another thread cannot change the table halfway through the
            ' copy.
            SyncLock table.SyncRoot
                CType(New Hashtable(table), ISerializable).GetObjectData(info, context)
            End SyncLock
            ' The stream records the type as a plain Hashtable. Reading the file therefore yields
            ' an ordinary Hashtable, which ReadMemFile2Hashtable wraps again.
            info.SetType(GetType(Hashtable))
        End Sub

        Public Function SetObjectData(ByVal obj As Object, ByVal info As SerializationInfo, ByVal context As StreamingContext, ByVal selector As ISurrogateSelector) As Object Implements ISerializationSurrogate.SetObjectData
            ' The formatter in ReadMemFile2Hashtable has no surrogate selector and reads a plain
            ' Hashtable, so it never calls this method.
            Return Nothing
        End Function
    End Class

    ''' <summary>The Hashtable saved in fileName, or Nothing when there is none or it cannot be read.</summary>
    Public Function ReadMemFile2Hashtable(ByVal fileName As String) As Hashtable
        Try
            ' A missing file returns Nothing without writing to the log; only read or cast
            ' failures are logged.
            If Not File.Exists(fileName) Then Return Nothing
            Using fs As New FileStream(fileName, FileMode.Open, FileAccess.Read)
                Dim bf As New BinaryFormatter()
                ' Wrapping the result again gives callers the same synchronized kind of table that
                ' was saved. A file holding anything other than a Hashtable fails the cast, is
                ' logged, and returns Nothing.
                Return Hashtable.Synchronized(CType(bf.Deserialize(fs), Hashtable))
            End Using
        Catch ex As Exception
            My.Application.Log.WriteException(ex, TraceEventType.Critical, "ReadMemFile2Hashtable:" & fileName)
        End Try
        Return Nothing
    End Function

    ''' <summary>Copies every readable property of source that target can write (target may derive from source's class).</summary>
    Public Sub CopyClassValue(ByVal source As Object, ByVal target As Object)
        For Each sp As PropertyInfo In source.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If Not sp.CanRead OrElse sp.GetIndexParameters().Length > 0 Then Continue For
            Dim tp As PropertyInfo = target.GetType().GetProperty(sp.Name, BindingFlags.Public Or BindingFlags.Instance)
            ' IsAssignableFrom checks declared types. A String property copies into an Object
            ' property of the same name, but an Integer does not copy into a Long, and such a
            ' property is silently skipped.
            If tp IsNot Nothing AndAlso tp.CanWrite AndAlso tp.PropertyType.IsAssignableFrom(sp.PropertyType) Then
                ' Only the value is assigned, so a reference-type value ends up shared by source
                ' and target, not cloned.
                tp.SetValue(target, sp.GetValue(source, Nothing), Nothing)
            End If
        Next
        For Each sf As FieldInfo In source.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
            Dim tf As FieldInfo = target.GetType().GetField(sf.Name, BindingFlags.Public Or BindingFlags.Instance)
            ' ReadOnly fields are skipped, and fields are matched by name and type in the same way
            ' as properties.
            If tf IsNot Nothing AndAlso Not tf.IsInitOnly AndAlso tf.FieldType.IsAssignableFrom(sf.FieldType) Then
                tf.SetValue(target, sf.GetValue(source))
            End If
        Next
    End Sub
End Module
