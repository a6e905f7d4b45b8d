Imports System.Xml.Serialization

Namespace LcqxtSms

    ''' <summary>The SMS gateway's XML reply (returnsms).</summary>
    <XmlRoot("returnsms")>
    Public Class ClassLcqxtReturnsms
        ''' <summary>
        ''' Every field stays a string as the gateway sends it, so element text is stored unparsed.
        ''' </summary>
        Public Property returnstatus As String
        Public Property message As String
        Public Property remainpoint As String
        Public Property taskID As String
        Public Property successCounts As String

        Public Overrides Function ToString() As String
            ' Puts all five fields on one line for a log; a field left Nothing shows as empty.
            Return String.Format("returnstatus:{0},message:{1},remainpoint:{2},taskID:{3},successCounts:{4}", returnstatus, message, remainpoint, taskID, successCounts)
        End Function
    End Class

End Namespace
