Imports System.Text

Module modCrypto

    ''' <summary>
    ''' Returns the Base64 form of the string's UTF-16 little-endian bytes, two bytes per character.
    ''' Example: "Demo" gives 8 bytes and 12 Base64 characters.
    ''' </summary>
    Public Function encode(ByVal inString As String) As String
        Dim bEncodedBytes() As Byte
        Dim UE As New UnicodeEncoding()
        Dim outstring As String

        bEncodedBytes = UE.GetBytes(inString)
        outstring = Convert.ToBase64String(bEncodedBytes)
        Return outstring
    End Function

    ''' <summary>
    ''' Reverses encode. Text that is not valid Base64 throws FormatException, which CheckVersion
    ''' catches.
    ''' </summary>
    Public Function decode(ByVal inString As String) As String
        Dim bDecodeBytes() As Byte
        Dim outstring As String
        Dim UE As New UnicodeEncoding()

        bDecodeBytes = Convert.FromBase64String(inString)
        outstring = UE.GetString(bDecodeBytes)
        Return outstring
    End Function

End Module
