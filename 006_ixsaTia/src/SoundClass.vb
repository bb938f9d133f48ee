''' <summary>
''' Plays a sound file by its path through the Windows winmm PlaySound function.
''' </summary>
Public Class SoundClass

    Public Sub New()
    End Sub

    Public Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name As String, ByVal hmod As Integer, ByVal flags As Integer) As Integer

    Public Const SND_ASYNC = &H1
    Public Const SND_FILENAME = &H20000

    Public Sub PlaySoundFile(ByVal filename As String)
        ' The flags mark the string as a file path and return before playback finishes.
        PlaySound(filename, 0, SND_FILENAME Or SND_ASYNC)
    End Sub

End Class
