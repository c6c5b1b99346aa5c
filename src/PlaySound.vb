''' <summary>
''' 通过PlaySound播放.wav音乐
''' </summary>
Public Class PlaySound
    ''' <summary>
    ''' The function is declared with Auto so the runtime picks the ANSI or Unicode export of
    ''' PlaySound in winmm.dll.
    ''' </summary>
    Private Declare Auto Function PlaySound Lib "winmm.dll" (ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer
    Private Const SND_FILENAME = &H20000
    Private Const SND_ALIAS = &H10000
    Private Const SND_SYNC = &H0
    Public Sub PlayWAV(ByVal fileName As String)
        If System.IO.File.Exists(fileName) Then
            ' SND_SYNC blocks until playback ends, and SND_FILENAME makes the string a file path;
            ' hModule is 0 because no resource module is used.
            PlaySound(fileName, 0, SND_SYNC Or SND_FILENAME)
        Else
            System.Console.WriteLine("file " + fileName + "is not exists")
        End If
    End Sub
End Class
