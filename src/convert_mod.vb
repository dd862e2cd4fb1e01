''' <summary>
''' Conversions between byte values and the text the serial link, the .zee files and the form use.
''' </summary>
Module convert_mod
    ''' <summary>
    ''' Two hex digits of the low byte, so 60 gives "3C" and an Int16 -5 gives "FB".
    ''' </summary>
    Public Function ConvertDecToStr(ByVal value As Int16) As String
        Return (value And &HFF).ToString("X2")
    End Function

    ''' <summary>
    ''' Reads two hex digits, so "3C" gives 60.
    ''' </summary>
    Public Function ConvertStrToDec(ByVal hexStr As String) As Byte
        Return Convert.ToByte(hexStr, 16)
    End Function

    ''' <summary>
    ''' Reads two hex digits as a signed byte, so "FB" gives -5.
    ''' </summary>
    Public Function ConvertStrToSignedDec(ByVal hexStr As String) As SByte
        Return Convert.ToSByte(hexStr, 16)
    End Function

    ''' <summary>
    ''' Two decimal digits, so 3 gives "03".
    ''' </summary>
    Public Function ConvertDecToDecStr(ByVal value As Byte) As String
        Return value.ToString("00")
    End Function
End Module
