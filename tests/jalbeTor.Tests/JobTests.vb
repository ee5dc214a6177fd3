''' <summary>
''' Runs end-to-end checks of jalbeTor and its UserControlAuth control. One test starts jalbeTor.exe
''' under mono with an environment naming a temp WAV path, then compares that file's data chunk with
''' resource "1122" through Samples. The other hosts the control in a Form and checks its button
''' count and navigator images.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub ProgramPlaysItsClipToTheEnd()
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        Dim played = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".wav")
        Dim start As New ProcessStartInfo("mono", Path.Combine(dir, "jalbeTor.exe")) With {.UseShellExecute = False}
        ' This is a colon-separated list, so the system ALSA config comes first and the
        ' asound.conf beside the tests is read after it.
        start.EnvironmentVariables("ALSA_CONFIG_PATH") = "/usr/share/alsa/alsa.conf:" & Path.Combine(dir, "asound.conf")
        start.EnvironmentVariables("JALBETOR_PLAYED_WAV") = played
        Using program = Process.Start(start)
            Assert.True(program.WaitForExit(60000), "the program did not return")
            Assert.Equal(0, program.ExitCode)
        End Using
        Dim clip = CType(New ResourceManager("jalbeTor.Resources", GetType(jalbeTor.UserControlAuth).Assembly).GetObject("1122"), Byte())
        Assert.Equal(Samples(clip), Samples(File.ReadAllBytes(played)))
        File.Delete(played)
    End Sub

    <Fact>
    Public Sub ControlShowsItsLayout()
        Using host As New Form(), control As New jalbeTor.UserControlAuth()
            host.Controls.Add(control)
            Assert.Equal(26, control.Controls.OfType(Of Button)().Count())
            Dim navigator = control.Controls.OfType(Of BindingNavigator)().Single()
            For Each item In {"MoveFirst", "MovePrevious", "MoveNext", "MoveLast", "AddNew", "Delete"}
                Assert.NotNull(navigator.Items("BindingNavigator" & item & "Item").Image)
            Next
        End Using
    End Sub

    ' The bytes of a WAV file's data chunk.
    Private Shared Function Samples(wav As Byte()) As Byte()
        ' Offset 12 skips the RIFF id, size and WAVE tag; each chunk then has a 4-byte id and an
        ' Int32 size, so the next chunk starts 8 plus size bytes on.
        Dim chunk = 12
        While Text.Encoding.ASCII.GetString(wav, chunk, 4) <> "data"
            chunk += 8 + BitConverter.ToInt32(wav, chunk + 4)
        End While
        Return wav.Skip(chunk + 8).Take(BitConverter.ToInt32(wav, chunk + 4)).ToArray()
    End Function

End Class
