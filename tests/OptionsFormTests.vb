Imports AnalogHodiny.My
Imports Xunit

''' <summary>
''' Tests how the options window reads, saves, drops and resets settings. Each test starts with none
''' saved, so defaults apply: aRadius is 200 and TickFile is tik.wav. After pressing a button, a
''' test calls Settings.Reload to compare against what was really written.
''' </summary>
Public Class OptionsFormTests
    Inherits WindowTest

    <Fact>
    Public Sub StartFillsFieldsFromSavedSettingsAndSetsTitle()
        ' The value is saved before Open, so the field must come from the stored settings.
        Settings.aRadius = 123
        Settings.Save()
        Open()
        Assert.Equal("Hodiny  1.0   Nastavení", Window.Text)
        Assert.Equal("123", Window.txtaRadius.Text)
        Assert.Equal("tik.wav", Window.txtTick.Text)
    End Sub

    <Fact>
    Public Sub OkSavesTypedValuesAndCloses()
        Open()
        Dim tick As String = IO.Path.Combine(Folder, "zvuky", "tik2.wav")
        Window.txtSpeed.Text = "35"
        Window.txtTick.Text = tick
        Window.cbTickPlay.Checked = False
        Window.okButton.PerformClick()
        Assert.True(Window.IsDisposed)
        Settings.Reload()
        Assert.Equal(35, Settings.Speed)
        Assert.Equal(tick, Settings.TickFile)
        Assert.False(Settings.TickPlay)
        ' OK also sets soundDirectory to the folder of the chosen tick file.
        Assert.Equal(IO.Path.Combine(Folder, "zvuky"), Settings.soundDirectory)
    End Sub

    <Fact>
    Public Sub OkOnWrongValueShowsErrorKeepsWindowAndWritesNothing()
        Open()
        Window.txtaRadius.Text = "7"
        Window.txtSpeed.Text = "rychle"
        ' Click returns the error box's title and closes the box. The first failure is a
        ' non-numeric speed and the second is an empty tick file.
        Assert.Equal("Selhalo uložení nastavení", Click(Window.okButton, Sub(box) box.Close()))
        Window.txtSpeed.Text = "35"
        Window.txtTick.Text = ""
        Assert.Equal("Selhalo uložení nastavení", Click(Window.okButton, Sub(box) box.Close()))
        Assert.True(Window.Visible)
        Settings.Reload()
        ' The 7 typed before the failures is not stored.
        Assert.Equal(200, Settings.aRadius)
        Assert.Equal("tik.wav", Settings.TickFile)
    End Sub

    <Fact>
    Public Sub CancelClosesWithoutSaving()
        Open()
        Window.txtaRadius.Text = "999"
        Window.cancelButton1.PerformClick()
        Assert.True(Window.IsDisposed)
        Settings.Reload()
        Assert.Equal(200, Settings.aRadius)
    End Sub

    <Fact>
    Public Sub ResetPutsDefaultsIntoSettingsAndFields()
        Settings.aRadius = 5
        Settings.Save()
        Open()
        Window.btnDefault.PerformClick()
        ' Default changes the setting itself, not only the field.
        Assert.Equal(200, Settings.aRadius)
        Assert.Equal("200", Window.txtaRadius.Text)
    End Sub
End Class
