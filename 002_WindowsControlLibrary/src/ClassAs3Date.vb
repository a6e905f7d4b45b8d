' Carries a date for data-contract serialization as separate calendar and clock fields, with one
' set of fields for local time and one for UTC. FromDate splits a .NET Date into both sets. ToDate
' rebuilds a Date from the local set only. The members day, dayUTC, timezoneOffset and time are
' serialized, but neither method reads or writes them.
Imports System.Runtime.Serialization

<DataContract()> _
Public Class ClassAs3Date

    ''' <summary>
    ''' Fills every field FromDate handles. Data-contract deserialization does not run this
    ''' constructor, so instances read from the wire hold whatever the sender supplied.
    ''' </summary>
    Sub New(ByVal d As Date)
        Me.FromDate(d)
    End Sub

    Public Sub FromDate(ByVal d As Date)
        With Me
            ' Date components are already in range, so the CByte and CShort conversions in this
            ' block cannot overflow: years stop at 9999 and milliseconds at 999.
            .fullYear = d.Year
            '客户端程序会传入正确的值， 所以这里+1的逻辑被取消
            .month = CByte(d.Month)
            ._date = CByte(d.Day)
            .hours = CByte(d.Hour)
            .minutes = CByte(d.Minute)
            .seconds = CByte(d.Second)
            .milliseconds = CShort(d.Millisecond)

            ' The UTC set receives the same components as the local set, with no time-zone
            ' conversion applied.
            .fullYearUTC = CShort(d.Year)
            '客户端程序会传入正确的值， 所以这里+1的逻辑被取消
            .monthUTC = CByte(d.Month)
            .dateUTC = CByte(d.Day)
            .hoursUTC = CByte(d.Hour)
            .minutesUTC = CByte(d.Minute)
            .secondsUTC = CByte(d.Second)
            .millisecondsUTC = CShort(d.Millisecond)
        End With
    End Sub


    Public Function ToDate() As Date
        With Me
            ' Milliseconds are not passed, so a value at 14:07:09.250 comes back as 14:07:09.000.
            ' A field out of range, such as month 0 in an instance deserialized without it, makes
            ' the Date constructor throw ArgumentOutOfRangeException.
            Dim d As New Date(.fullYear, CInt(.month), CInt(._date), CInt(.hours), CInt(.minutes), CInt(.seconds))
            Return d
        End With
    End Function

    ''' <summary>
    ''' Not set by FromDate, so it holds what deserialization supplied, otherwise 0.
    ''' </summary>
    Private dayUTCValue As Byte
    <DataMember()> _
    Public Property dayUTC() As Byte
        Get
            Return dayUTCValue
        End Get
        Set(ByVal value As Byte)
            dayUTCValue = value
        End Set
    End Property

    Private dayValue As Byte
    <DataMember()> _
    Public Property day() As Byte
        Get
            Return dayValue
        End Get
        Set(ByVal value As Byte)
            dayValue = value
        End Set
    End Property

    ''' <summary>
    ''' Never filled by FromDate or used by ToDate, so it stays 0 unless it is deserialized.
    ''' </summary>
    Private timezoneOffsetValue As Short
    <DataMember()> _
    Public Property timezoneOffset() As Short
        Get
            Return timezoneOffsetValue
        End Get
        Set(ByVal value As Short)
            timezoneOffsetValue = value
        End Set
    End Property

    ''' <summary>
    ''' Not touched by FromDate or ToDate, so it does not have to agree with the other fields.
    ''' </summary>
    Private timeValue As Long
    <DataMember()> _
    Public Property time() As Long
        Get
            Return timeValue
        End Get
        Set(ByVal value As Long)
            timeValue = value
        End Set
    End Property


    Private millisecondsUTCValue As Short
    <DataMember()> _
    Public Property millisecondsUTC() As Short
        Get
            Return millisecondsUTCValue
        End Get
        Set(ByVal value As Short)
            millisecondsUTCValue = value
        End Set
    End Property

    Private secondsUTCValue As Byte
    <DataMember()> _
    Public Property secondsUTC() As Byte
        Get
            Return secondsUTCValue
        End Get
        Set(ByVal value As Byte)
            secondsUTCValue = value
        End Set
    End Property

    Private minutesUTCValue As Byte
    <DataMember()> _
    Public Property minutesUTC() As Byte
        Get
            Return minutesUTCValue
        End Get
        Set(ByVal value As Byte)
            minutesUTCValue = value
        End Set
    End Property

    Private hoursUTCValue As Byte
    <DataMember()> _
    Public Property hoursUTC() As Byte
        Get
            Return hoursUTCValue
        End Get
        Set(ByVal value As Byte)
            hoursUTCValue = value
        End Set
    End Property

    Private dateUTCValue As Byte
    <DataMember()> _
    Public Property dateUTC() As Byte
        Get
            Return dateUTCValue
        End Get
        Set(ByVal value As Byte)
            dateUTCValue = value
        End Set
    End Property

    Private monthUTCValue As Byte
    <DataMember()> _
    Public Property monthUTC() As Byte
        Get
            Return monthUTCValue
        End Get
        Set(ByVal value As Byte)
            monthUTCValue = value
        End Set
    End Property

    Private fullYearUTCValue As Short
    <DataMember()> _
    Public Property fullYearUTC() As Short
        Get
            Return fullYearUTCValue
        End Get
        Set(ByVal value As Short)
            fullYearUTCValue = value
        End Set
    End Property

    Private millisecondsValue As Short
    <DataMember()> _
    Public Property milliseconds() As Short
        Get
            Return millisecondsValue
        End Get
        Set(ByVal value As Short)
            millisecondsValue = value
        End Set
    End Property

    Private secondsValue As Byte
    <DataMember()> _
    Public Property seconds() As Byte
        Get
            Return secondsValue
        End Get
        Set(ByVal value As Byte)
            secondsValue = value
        End Set
    End Property

    Private minutesValue As Byte
    <DataMember()> _
    Public Property minutes() As Byte
        Get
            Return minutesValue
        End Get
        Set(ByVal value As Byte)
            minutesValue = value
        End Set
    End Property

    Private hoursValue As Byte
    <DataMember()> _
    Public Property hours() As Byte
        Get
            Return hoursValue
        End Get
        Set(ByVal value As Byte)
            hoursValue = value
        End Set
    End Property

    Private dateValue As Byte
    ''' <summary>
    ''' Serialized under the name "date"; the underscore exists only because Date is a Visual Basic
    ''' keyword.
    ''' </summary>
    <DataMember(name:="date")> _
    Public Property _date() As Byte
        Get
            Return dateValue
        End Get
        Set(ByVal value As Byte)
            dateValue = value
        End Set
    End Property

    Private monthValue As Byte
    <DataMember()> _
    Public Property month() As Byte
        Get
            Return monthValue
        End Get
        Set(ByVal value As Byte)
            monthValue = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer, whereas fullYearUTC is a Short, so the two year members serialize with different
    ''' types.
    ''' </summary>
    Private fullYearValue As Integer
    <DataMember()> _
    Public Property fullYear() As Integer
        Get
            Return fullYearValue
        End Get
        Set(ByVal value As Integer)
            fullYearValue = value
        End Set
    End Property
End Class
