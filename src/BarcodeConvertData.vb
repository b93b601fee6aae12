''' <summary>
''' Turns text into the characters a Code 128 barcode font prints: start B, the data, the
''' modulo-103 check character, stop. Symbol value v is printed as Chr(v + 32) below 95 and as
''' Chr(v + 100) from 95 on, so start B (104) is Chr(204) and stop (106) is Chr(206).
''' </summary>
Public Class BarcodeConvertData

    ''' <summary>
    ''' Code set B covers the printable ASCII characters that asset codes are made of.
    ''' returnType 0, the only one AS04 asks for, is the whole string for the font.
    ''' Example: "AB-1" gives Chr(204) &amp; "AB-1#" &amp; Chr(206), the check value being
    ''' (104 + 1*33 + 2*34 + 3*13 + 4*17) mod 103 = 3.
    ''' </summary>
    Public Function Code128(ByVal text As String, ByVal returnType As Integer) As String
        Const StartB As Integer = 104
        Const StopCode As Integer = 106
        Dim result As String = FontChar(StartB)
        Dim sum As Integer = StartB
        For i As Integer = 0 To text.Length - 1
            Dim value As Integer = AscW(text(i)) - 32
            If value < 0 OrElse value > 94 Then Throw New ArgumentException("Code 128 set B has no character '" & text(i) & "'.")
            sum += value * (i + 1)
            result &= text(i)
        Next
        Return result & FontChar(sum Mod 103) & FontChar(StopCode)
    End Function

    Private Shared Function FontChar(ByVal value As Integer) As String
        Return ChrW(If(value < 95, value + 32, value + 100))
    End Function

End Class
