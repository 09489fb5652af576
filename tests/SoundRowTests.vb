Imports System.Windows.Forms
Imports AnalogHodiny.My
Imports Xunit

''' <summary>
''' Tests the play, browse and edit buttons of the options window's sound rows, each acting on the
''' row chosen by radio button. The constructor writes a real wav file after the base constructor
''' has emptied the test folder, and the file's name holds a space and a non-ASCII letter. Playback
''' and the editor finish outside the click, so Written polls for their output.
''' </summary>
Public Class SoundRowTests
    Inherits WindowTest

    Private ReadOnly Wav As String = IO.Path.Combine(Folder, "můj zvuk.wav")

    ''' <summary>Writes a second of a 440 Hz tone, 8 kHz 16-bit mono, as a wav file.</summary>
    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Using w As New IO.BinaryWriter(IO.File.Create(Wav))
            ' The RIFF size counts everything after this field: 36 header bytes plus 16000 data
            ' bytes, that is 8000 two-byte samples.
            w.Write("RIFF".ToCharArray()) : w.Write(36 + 16000) : w.Write("WAVEfmt ".ToCharArray())
            ' PCM format 1, one channel, 8000 samples a second, byte rate 16000 = 8000 × 2, block
            ' align 2, 16 bits a sample.
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray()) : w.Write(16000)
            For i As Integer = 0 To 7999
                ' Sample i sits at i/8000 s, giving 440 cycles in the second; amplitude 8000 stays
                ' within the Int16 range.
                w.Write(CShort(8000 * Math.Sin(i * 2 * Math.PI * 440 / 8000)))
            Next
        End Using
    End Sub

    ''' <summary>Waits up to ten seconds for another process or thread to write the file.</summary>
    Private Shared Function Written(file As String) As Boolean
        For i As Integer = 1 To 100
            If IO.File.Exists(file) AndAlso New IO.FileInfo(file).Length > 0 Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub TestPlaysSelectedRowsFileAndStaysSilentOnMissingOne()
        ' ALSA's default device writes what is played into a file, a block at a time.
        Dim played As String = IO.Path.Combine(Folder, "played.raw")
        Dim config As String = IO.Path.Combine(Folder, "asound.conf")
        ' The default ALSA device writes played sound raw into played.raw and passes it on to a
        ' null device.
        IO.File.WriteAllText(config, "pcm.!default { type file slave.pcm { type null } file """ & played & """ format raw }")
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", config)
        Open()
        Window.rbpul.Checked = True
        Window.txtstrike2.Text = IO.Path.Combine(Folder, "chybí.wav")
        ' A missing file opens no window, so Click returns Nothing, and nothing is played.
        Assert.Null(Click(Window.btnPlayStrike, Sub(box) box.Close()))
        Assert.False(IO.File.Exists(played))
        Window.txtstrike2.Text = Wav
        Window.btnPlayStrike.PerformClick()
        Assert.True(Written(played))
    End Sub

    <Fact>
    Public Sub BrowsePutsChosenFileIntoSelectedRowsBox()
        Settings.soundDirectory = Folder
        Open()
        Window.rbtricvrte.Checked = True
        Click(Window.btnOpenStrikeDialog,
              Sub(dialog)
                  Assert.Equal(IO.Path.GetFileName(Folder), dialog.Controls.Cast(Of Control)().Single(Function(c) c.GetType().Name = "DirComboBox").Text)
                  dialog.Controls.OfType(Of ComboBox)().Single(Function(box) box.Text = "tricvrte.wav").Text = Wav
                  dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Open").PerformClick()
              End Sub)
        Assert.Equal(Wav, Window.txtstrike3.Text)
    End Sub

    <Fact>
    Public Sub EditHandsStandInTheQuotedPathOrShowsMessage()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        Dim standIn As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/bin/path"))
        Dim log As String = IO.Path.Combine(Folder, "sndrec32.log")
        Dim message As String = Nothing
        Open()
        Window.rbcela.Checked = True
        Window.txtstrike4.Text = Wav
        Try
            ' With only the test folder on PATH, no editor can be found, so the window shows its
            ' message.
            Environment.SetEnvironmentVariable("PATH", Folder)
            Click(Window.btnUpravitStrike, Sub(box)
                                               message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                               box.Close()
                                           End Sub)
            ' The sndrec32 program in stubs/bin/path is found first, and TMPDIR moves its log into
            ' the test folder.
            Environment.SetEnvironmentVariable("PATH", standIn & ":" & path)
            Environment.SetEnvironmentVariable("TMPDIR", Folder)
            Window.btnUpravitStrike.PerformClick()
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            Environment.SetEnvironmentVariable("TMPDIR", Nothing)
        End Try
        Assert.Equal("V této verzi Windows není funkce dostupná!", message)
        Assert.True(Written(log))
        ' A single line holding the whole path shows that the name, space included, arrived as one
        ' argument.
        Assert.Equal({"sndrec32 (stand-in): open " & Wav}, IO.File.ReadAllLines(log))
    End Sub
End Class
