' Finds a CH341 serial port by probing port names COM1 through COM50 with USBRDXP.DLL, returning
' an empty string when none matches.
Imports Microsoft.VisualBasic

Module USB
    Declare Function CH341PtNameIsCH341 Lib "USBRDXP.DLL" (ByVal iPortName As String) As Boolean

    Public Function COMname() As String
        Dim CH341 As Boolean, i As Byte, iString As String
        Dim PN As String = ""
        For i = 1 To 50
            iString = "COM" + Trim(Str(i)) + Trim(vbNullChar)
            CH341 = CH341PtNameIsCH341("\\.\" + iString)
            If CH341 = True Then
                ' Later matches overwrite earlier ones, so the highest-numbered CH341 port wins.
                PN = iString
            End If
        Next
        Return PN
    End Function


End Module
