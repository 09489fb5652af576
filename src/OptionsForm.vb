' Edits the clock's persisted settings through My.Settings: Reset copies each stored value into
' the text boxes, colour buttons, tick checkbox and strike combo, and OK parses them back, saves
' them, and closes the form. Colour picks are different: they are written to My.Settings as soon
' as the dialog returns OK, without waiting for OK on the form. A set of radio buttons chooses one
' sound slot, either the tick or one of four strikes. The play, browse and edit buttons all act on
' the text box of the chosen slot.
Imports System.Windows.Forms

Public Class OptionsForm

    Private Sub OptionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Reset()
        Me.Text &= "  " & Application.ProductVersion.Substring(0, 3) & "   Nastavení"
    End Sub

    ''' <summary>
    ''' Also called after defaults are restored. If any assignment throws, the fields already set
    ''' keep their new values and the rest keep their old ones before the message appears.
    ''' </summary>
    Public Sub Reset()
        Try
            txtaRadius.Text = My.Settings.aRadius
            txtSecLength.Text = My.Settings.SecondHandLength
            txtMinLength.Text = My.Settings.MinuteHandLength
            txtHourLength.Text = My.Settings.HourHandLength
            txtSecWidth.Text = My.Settings.SecondHandWidth
            txtMinWidth.Text = My.Settings.MinuteHandWidth
            txtHourWidth.Text = My.Settings.HourHandWidth
            txtSpeed.Text = My.Settings.Speed
            txtbRadius.Text = My.Settings.bRadius
            btnSecColour.ForeColor = My.Settings.SecondHandColor
            btnMinColour.ForeColor = My.Settings.MinuteHandColor
            btnHourColour.ForeColor = My.Settings.HourHandColor
            btnPointsColor.ForeColor = My.Settings.PointsColor
            cbTickPlay.Checked = My.Settings.TickPlay
            ' StrikePlay must be a valid index into the combo's items; an out-of-range value
            ' throws and lands in the Catch.
            cbStrike.SelectedIndex = My.Settings.StrikePlay
            txtstrike1.Text = My.Settings.Strike1File
            txtstrike2.Text = My.Settings.Strike2File
            txtstrike3.Text = My.Settings.Strike3File
            txtstrike4.Text = My.Settings.strike4File
            txtTick.Text = My.Settings.TickFile
        Catch
            MessageBox.Show("There was a problem reading in the settings for your screen saver.")
        End Try

    End Sub

    ''' <summary>
    ''' Writes settings in this order and throws on the first bad value. Settings assigned before
    ''' the failure stay changed in memory, but Save is not reached.
    ''' </summary>
    Private Sub ApplyChanges()
        ' CInt throws on text that is not numeric and rounds fractions to even, so "2.5" becomes 2
        ' and "3.5" becomes 4.
        My.Settings.aRadius = CInt(txtaRadius.Text)
        My.Settings.SecondHandLength = CInt(txtSecLength.Text)
        My.Settings.MinuteHandLength = CInt(txtMinLength.Text)
        My.Settings.HourHandLength = CInt(txtHourLength.Text)
        My.Settings.SecondHandWidth = CInt(txtSecWidth.Text)
        My.Settings.MinuteHandWidth = CInt(txtMinWidth.Text)
        My.Settings.HourHandWidth = CInt(txtHourWidth.Text)
        My.Settings.Speed = CInt(txtSpeed.Text)
        My.Settings.bRadius = CInt(txtbRadius.Text)
        My.Settings.TickPlay = cbTickPlay.Checked
        My.Settings.StrikePlay = cbStrike.SelectedIndex
        My.Settings.Strike1File = txtstrike1.Text
        My.Settings.Strike2File = txtstrike2.Text
        My.Settings.Strike3File = txtstrike3.Text
        My.Settings.strike4File = txtstrike4.Text
        My.Settings.TickFile = txtTick.Text

        ' Takes the folder of the tick file, so "C:\snd\tick.wav" gives "C:\snd". This folder is
        ' the browse dialog's starting directory. An empty tick path makes FileInfo throw, so
        ' nothing is saved.
        My.Settings.soundDirectory = New System.IO.FileInfo(My.Settings.TickFile).Directory.FullName
        My.Settings.Save()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        Try
            ApplyChanges()
        Catch ex As Exception
            MessageBox.Show("Změnu nastavení nelze uložit, pravděpodobně je některá z hodnot v nesprávném formátu.", "Selhalo uložení nastavení", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returning skips Close, leaving the dialog open so the user can correct the value.
            Return
        End Try
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelButton1.Click
        ' Colour picks made before cancelling stay in My.Settings in memory. They reach disk only
        ' if a later Save runs.
        Close()
    End Sub

    Private Sub btnSecColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSecColour.Click
        Dim d As New ColorDialog
        ' Unlike the other three colour buttons, this dialog does not offer the custom-colour
        ' section.
        d.AllowFullOpen = False
        d.ShowHelp = True
        d.Color = My.Settings.SecondHandColor
        If d.ShowDialog = DialogResult.OK Then
            btnSecColour.ForeColor = d.Color
            My.Settings.SecondHandColor = d.Color
        End If


    End Sub

    Private Sub btnMinColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinColour.Click
        Dim d As New ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = True
        d.Color = My.Settings.MinuteHandColor
        If d.ShowDialog = DialogResult.OK Then
            btnMinColour.ForeColor = d.Color
            My.Settings.MinuteHandColor = d.Color
        End If

    End Sub

    Private Sub btnHourColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHourColour.Click
        Dim d As New ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = True
        d.Color = My.Settings.HourHandColor
        If d.ShowDialog = DialogResult.OK Then
            btnHourColour.ForeColor = d.Color
            My.Settings.HourHandColor = d.Color
        End If

    End Sub

    Private Sub btnPointsColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPointsColor.Click
        Dim d As New ColorDialog
        d.AllowFullOpen = True
        d.ShowHelp = True
        d.Color = My.Settings.PointsColor
        If d.ShowDialog = DialogResult.OK Then
            btnPointsColor.ForeColor = d.Color
            My.Settings.PointsColor = d.Color
        End If

    End Sub

    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        ' Restores the defaults first, so the following Reset shows the default values instead of
        ' the current ones.
        My.Settings.Reset()
        Reset()
    End Sub

    ''' <summary>
    ''' Holds the last player between clicks so it can be disposed before the next one is created.
    ''' </summary>
    Dim sound As System.Media.SoundPlayer
    Private Sub btnPlayStrike_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlayStrike.Click

        Try

            ' Disposes the previous player before a new one replaces it.
            If Not (sound Is Nothing) Then sound.Dispose()

            If rbTikot.Checked Then
                sound = New System.Media.SoundPlayer(txtTick.Text)

            ElseIf rbcvrt.Checked Then
                sound = New System.Media.SoundPlayer(txtstrike1.Text)

            ElseIf rbpul.Checked Then
                sound = New System.Media.SoundPlayer(txtstrike2.Text)

            ElseIf rbtricvrte.Checked Then
                sound = New System.Media.SoundPlayer(txtstrike3.Text)

            ElseIf rbcela.Checked Then
                sound = New System.Media.SoundPlayer(txtstrike4.Text)

            End If

            ' Load reads the whole file synchronously, so a missing or non-wave file throws here.
            ' The empty Catch then silences it.
            sound.Load()
            sound.Play()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The chosen file goes into the selected row's box only on OK; on cancel the box keeps its text.
    ''' </summary>
    Private Sub btnOpenStrikeDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenStrikeDialog.Click
        Dim openDialog As New OpenFileDialog()
        ' Starts in the folder saved by the last OK, which is derived from the tick file.
        openDialog.InitialDirectory = My.Settings.soundDirectory
        Try
            openDialog.Filter = "wav|*.wav"

            If rbTikot.Checked Then
                ' Pre-fills the dialog with the saved path, not with any unsaved text already
                ' typed in the box.
                openDialog.FileName = My.Settings.TickFile
                If openDialog.ShowDialog() = DialogResult.OK Then txtTick.Text = openDialog.FileName

            ElseIf rbcvrt.Checked Then
                openDialog.FileName = My.Settings.Strike1File
                If openDialog.ShowDialog() = DialogResult.OK Then txtstrike1.Text = openDialog.FileName

            ElseIf rbpul.Checked Then
                openDialog.FileName = My.Settings.Strike2File
                If openDialog.ShowDialog() = DialogResult.OK Then txtstrike2.Text = openDialog.FileName

            ElseIf rbtricvrte.Checked Then
                openDialog.FileName = My.Settings.Strike3File
                If openDialog.ShowDialog() = DialogResult.OK Then txtstrike3.Text = openDialog.FileName

            ElseIf rbcela.Checked Then
                openDialog.FileName = My.Settings.strike4File
                If openDialog.ShowDialog() = DialogResult.OK Then txtstrike4.Text = openDialog.FileName

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnUpravitStrike_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpravitStrike.Click


        ' Opens the selected slot's file in sndrec32.exe; an empty path starts the program with no
        ' file.
        Dim proces As New Process()

        If rbTikot.Checked Then
            proces.StartInfo.Arguments = txtTick.Text
        ElseIf rbcvrt.Checked Then
            proces.StartInfo.Arguments = txtstrike1.Text
        ElseIf rbpul.Checked Then
            proces.StartInfo.Arguments = txtstrike2.Text
        ElseIf rbtricvrte.Checked Then
            proces.StartInfo.Arguments = txtstrike3.Text
        ElseIf rbcela.Checked Then
            proces.StartInfo.Arguments = txtstrike4.Text
        End If

        If proces.StartInfo.Arguments <> "" Then
            ' Strips embedded quotes and wraps the path in quotes, so a path with spaces stays one
            ' argument. For example, C:\my sounds\a.wav is passed as "C:\my sounds\a.wav".
            proces.StartInfo.Arguments = ControlChars.Quote & proces.StartInfo.Arguments.Replace(ControlChars.Quote, "") & ControlChars.Quote
        End If

        Try
            proces.StartInfo.FileName = "sndrec32.exe"
            proces.Start()
            ' Close only releases this Process object's handle; the started program keeps running.
            proces.Close()
        Catch ex As Exception
            ' Any start failure, such as the program not being present, is reported as the feature
            ' being unavailable.
            MsgBox("V této verzi Windows není funkce dostupná!")
        End Try

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim form As New frmAbout()
        ' Show is modeless, so this dialog stays usable while the about form is open.
        form.Show()

    End Sub
End Class
