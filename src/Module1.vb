''' <summary>
''' Plays one embedded audio resource, then exits.
''' </summary>
Module Module1

    Sub Main()
        ' WaitToComplete blocks until playback ends, so the process doesn't exit mid-sound.
        My.Computer.Audio.Play(My.Resources._1122, Microsoft.VisualBasic.AudioPlayMode.WaitToComplete)
    End Sub


End Module
