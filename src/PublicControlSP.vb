''' <summary>
''' Declares PublicControl.dll entry points: opening a COM port chosen by number and a Char type,
''' byte-valued clock and data outputs, byte and CTS/DSR reads, an error code, a write call and a
''' release call.
''' </summary>
Module PublicControlSP

    Declare Function InitOpenCOMPort Lib "PublicControl.dll" (ByVal comX As Integer, ByVal ICType As Char) As String
    Declare Sub Sclk Lib "PublicControl.dll" (ByVal ad01 As Byte)
    Declare Sub SDout Lib "PublicControl.dll" (ByVal ad01 As Byte)
    Declare Function SDin Lib "PublicControl.dll" () As Byte
    Declare Function CtsDsrSDin Lib "PublicControl.dll" (ByRef Cts As Boolean, ByRef Dsr As Boolean) As Boolean
    Declare Function getLastError Lib "PublicControl.dll" () As Integer
    Declare Function writeData Lib "PublicControl.dll" () As Boolean
    Declare Sub FreeSensor Lib "PublicControl.dll" ()


End Module
