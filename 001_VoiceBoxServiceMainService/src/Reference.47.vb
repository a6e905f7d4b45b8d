Option Strict On
Option Explicit On


''' <summary>
''' Holds the outcome of an asynchronous call whose reply is one string. The reply array is kept as
''' received and is read only through Result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GetLastestAlertLogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values arrive packed as an object array. Only index 0 is read, so a successful call
    ''' must deliver at least one element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception, cancellation flag and user state go to the base class, which later decides
    ''' whether Result may be read.
    ''' </summary>
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws when the call failed (the stored error wrapped in a
            ' TargetInvocationException) or was cancelled (InvalidOperationException). Callers
            ' should check Error and Cancelled in the completion handler before reading Result.
            Me.RaiseExceptionIfNecessary
            ' Option Strict On requires the explicit CType. A non-string first element fails with
            ' InvalidCastException, while Nothing comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same pattern as the class above: Result returns element 0 as a String only after the base class
''' has checked for failure or cancellation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GetOprLogCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Identical reading rules again; an empty results array on a successful call would raise
''' IndexOutOfRangeException from Result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GetMapAdditionalsSingleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Also returns the first reply element as a String, guarded by the same failure and cancellation
''' check.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class GetMapAdditionalsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' EnumMemberAttribute sets no Value, so the data contract serializer writes each member by its
''' name. Renaming a member changes the wire format, while the numbers 0 to 2 matter only inside
''' this program.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumSetModePara", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumSetModePara
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    取消 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    查询 = 1
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    设置 = 2
End Enum

''' <summary>
''' Also serialized by member name. A value outside 0 and 1 cannot be written, because it matches no
''' member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumDistanceMode", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumDistanceMode
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    取消 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    设置 = 1
End Enum

''' <summary>
''' Two members, sent by name. Adding one requires the other side of the contract to know the new
''' name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumCompressMode", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumCompressMode
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    不压缩 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    压缩 = 1
End Enum

''' <summary>
''' Sent by name like the enums above, so the exact member spelling must match the service contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
 System.Runtime.Serialization.DataContractAttribute(Name:="EnumCmdCutMode", [Namespace]:="http://tempuri.org/")>  _
Public Enum EnumCmdCutMode
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    恢复 = 0
    
    <System.Runtime.Serialization.EnumMemberAttribute()>  _
    断油断电 = 1
End Enum
