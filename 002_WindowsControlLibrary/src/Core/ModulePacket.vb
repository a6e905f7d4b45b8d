Imports System.Text

''' <summary>
''' Byte, BCD, string and date conversions of the voice and Android UDP frames.
''' Numbers go high byte first; text is GB2312, the multibyte encoding of the Chinese terminals.
''' </summary>
Public Module ModulePacket
    Private ReadOnly textEncoding As Encoding = Encoding.GetEncoding("GB2312")

    ''' <summary>The text up to the first zero byte of a device event buffer.</summary>
    Public Function GetStringFromArrRightsZero(ByVal buffer As Byte()) As String
        Dim len As Integer = Array.IndexOf(buffer, CByte(0))
        If len < 0 Then len = buffer.Length
        Return textEncoding.GetString(buffer, 0, len)
    End Function

    Public Function ConvertShortToArray(ByVal value As UInt16) As Byte()
        Return New Byte() {CByte(value >> 8), CByte(value And &HFF)}
    End Function

    Public Function ConvertInt32ToArray(ByVal value As UInt32) As Byte()
        Return New Byte() {CByte(value >> 24), CByte((value >> 16) And &HFF), CByte((value >> 8) And &HFF), CByte(value And &HFF)}
    End Function

    ''' <summary>A Single as 4 bytes in the machine's order.</summary>
    Public Function ConvertSingleToArray(ByVal value As Single) As Byte()
        Return BitConverter.GetBytes(value)
    End Function

    Public Function ConvertStringToArray(ByVal text As String) As Byte()
        Return textEncoding.GetBytes(text)
    End Function

    Public Function GetStringFromByteArray(ByVal bytes As Byte(), ByVal length As Integer, ByVal offset As Integer) As String
        Return textEncoding.GetString(bytes, offset, length)
    End Function

    Public Function GetStringFromByteArrayAscii(ByVal bytes As Byte(), ByVal length As Integer, ByVal offset As Integer) As String
        Return Encoding.ASCII.GetString(bytes, offset, length)
    End Function

    Public Function GetShortFromByteArray(ByVal bytes As Byte(), ByVal offset As Integer) As UInt16
        Return CUShort((CInt(bytes(offset)) << 8) Or bytes(offset + 1))
    End Function

    Public Function GetDWordFromByte(ByVal bytes As Byte(), ByVal offset As Integer) As UInt32
        Return (CUInt(bytes(offset)) << 24) Or (CUInt(bytes(offset + 1)) << 16) Or (CUInt(bytes(offset + 2)) << 8) Or bytes(offset + 3)
    End Function

    ''' <summary>The decimal digits of byteCount BCD bytes, two per byte.</summary>
    Public Function GetBCDStr(ByVal bytes As Byte(), ByVal byteCount As Integer, ByVal offset As Integer) As String
        Dim sb As New StringBuilder(byteCount * 2)
        For i As Integer = offset To offset + byteCount - 1
            sb.Append(bytes(i).ToString("X2"))
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' digitCount / 2 BCD bytes of the integer part of number, padded with zeros on the left.
    ''' </summary>
    Public Function GetBCDArray(ByVal number As String, ByVal digitCount As Integer) As Byte()
        Dim digits As String = number.Split("."c)(0).Trim()
        If digits.Length < digitCount Then
            digits = digits.PadLeft(digitCount, "0"c)
        ElseIf digits.Length > digitCount Then
            digits = digits.Substring(digits.Length - digitCount)
        End If
        Dim result As Byte() = New Byte(digitCount \ 2 - 1) {}
        For i As Integer = 0 To result.Length - 1
            result(i) = CByte(((AscW(digits(i * 2)) - 48) << 4) Or (AscW(digits(i * 2 + 1)) - 48))
        Next
        Return result
    End Function

    ''' <summary>A date from 7 BCD bytes yyyyMMddHHmmss; Now when they hold no date.</summary>
    Public Function GetDateFromBCDStr(ByVal bytes As Byte(), ByVal offset As Integer) As Date
        Dim d As Date
        If Date.TryParseExact(GetBCDStr(bytes, 7, offset), "yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then
            Return d
        End If
        Return Now
    End Function
End Module
