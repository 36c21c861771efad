''' <summary>
''' Helpers that read the settings text (one line per key, "NN: value value ... &lt;tag&gt;")
''' and the unit's memory text (two hexadecimal characters per byte).
''' </summary>
Module DataString_mod
    ''' <summary>Set to 1 by GetDataPosition when the text lacks a key.</summary>
    Public dataError As Byte
    Public strFilename As String
    Public flashDataString As String

    ''' <summary>
    ''' Position of the first character of value number index (0-based) on the line of key. A key
    ''' that the text lacks sets dataError and gives the end of the text, where every value is empty.
    ''' </summary>
    Public Function GetDataPosition(ByVal text As String, ByVal key As String, ByVal index As Integer) As UInt32
        Dim position As Integer = (vbLf & text).IndexOf(vbLf & key, StringComparison.Ordinal)
        If position < 0 Then
            dataError = 1
            Return text.Length
        End If
        position += key.Length + 1
        For i As Integer = 1 To index
            position = text.IndexOf(" ", position) + 1
        Next
        Return position
    End Function

    ''' <summary>Number of characters of the value that starts at position, up to the next space.</summary>
    Public Function GetDataLength(ByVal text As String, ByVal position As UInt32) As UInt16
        Dim ending As Integer = text.IndexOf(" ", CInt(position))
        If ending < 0 Then Return 0
        Return ending - position
    End Function

    ''' <summary>One byte written as two hexadecimal characters, e.g. "7D" gives 125.</summary>
    Public Function ConvertStrToDec(ByVal text As String) As Integer
        Return Convert.ToByte(text.Substring(0, 2), 16)
    End Function

    ''' <summary>A 16-bit value written as four hexadecimal characters, low byte first.</summary>
    Public Function Convert16StrToDec(ByVal text As String) As Integer
        Return ConvertStrToDec(text.Substring(0, 2)) + ConvertStrToDec(text.Substring(2, 2)) * 256
    End Function

    ''' <summary>One byte as a two's-complement signed value, e.g. "E7" gives −25.</summary>
    Public Function ConvertStrToSignedDec(ByVal text As String) As Integer
        Return Convert.ToSByte(text.Substring(0, 2), 16)
    End Function
End Module
