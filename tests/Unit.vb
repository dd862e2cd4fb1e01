Imports System.IO

''' <summary>
''' A PPV-MT10 unit for the FTD2XX.DLL stand-in: the cable is in while FTD2XX_UNIT names the
''' unit's file, and the unit is attached while that file exists.
''' </summary>
Friend Class Unit
    Public Const RAM As Integer = 256
    Public Const IDENT As Integer = 512
    Public Const NOISE As Integer = 531

    Public ReadOnly File As String = Path.Combine(Path.GetTempPath(), "unit-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' EEPROM, RAM, the ident bytes, the ten 'u' bytes and what the line adds to the ident's
    ''' checksum, as in the file.
    ''' </summary>
    Public ReadOnly Content(531) As Byte

    ''' <summary>A unit with this device code, boot 1, software 00.250304, data 0100.</summary>
    Public Sub New(ByVal code As UInt16)
        Dim identBytes() As Byte = {code And &HFF, code >> 8, 1, 0, 25, 3, 4, 1, 0}
        identBytes.CopyTo(Content, IDENT)
    End Sub

    ''' <summary>
    ''' Plugs the cable in with this unit on it and lets Form1's timer find them: the unit is
    ''' identified when CTS rises, so it is unplugged for one tick first.
    ''' </summary>
    Public Sub Attach()
        Environment.SetEnvironmentVariable("FTD2XX_UNIT", File)
        Detach()
        Ui.Raise(Ui.Main, "Timer1_Tick")
        Save()
        Ui.Raise(Ui.Main, "Timer1_Tick")
    End Sub

    Public Sub Save()
        IO.File.WriteAllBytes(File, Content)
    End Sub

    ''' <summary>Unplugs the unit; the cable stays.</summary>
    Public Sub Detach()
        IO.File.Delete(File)
    End Sub

    Public Function Eeprom() As Byte()
        Return IO.File.ReadAllBytes(File).Take(20).ToArray()
    End Function

    ''' <summary>Pulls the cable out.</summary>
    Public Shared Sub Unplug()
        Environment.SetEnvironmentVariable("FTD2XX_UNIT", Nothing)
    End Sub
End Class
