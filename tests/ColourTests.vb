Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports AnalogHodiny.My
Imports Xunit

''' <summary>
''' Tests the colour buttons of the options window. Choose builds the answer that WindowTest.Click
''' hands to the colour dialog a button opens. That answer reaches the ColorDialog through the Mono
''' dialog form's private owner field, sets the colour, then presses OK or Cancel by its button
''' text. The checks cover the button's text colour and the setting, both before and after saving.
''' </summary>
Public Class ColourTests
    Inherits WindowTest

    ''' <summary>Sets the colour in Mono's colour dialog and presses its OK or Cancel.</summary>
    Private Shared Function Choose(colour As Color, buttonText As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim owner As FieldInfo = dialog.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                   CType(owner.GetValue(dialog), ColorDialog).Color = colour
                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = buttonText).PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ChosenColourShowsOnButtonAndInSettingAndOkSavesIt()
        Open()
        Click(Window.btnMinColour, Choose(Color.Purple, "OK"))
        Assert.Equal(Color.Purple, Window.btnMinColour.ForeColor)
        Assert.Equal(Color.Purple, Settings.MinuteHandColor)
        Window.okButton.PerformClick()
        ' Reload drops the in-memory values, so the check sees what OK saved.
        Settings.Reload()
        Assert.Equal(Color.Purple, Settings.MinuteHandColor)
    End Sub

    <Fact>
    Public Sub CancelledDialogChangesNothing()
        Open()
        Click(Window.btnHourColour, Choose(Color.Purple, "Cancel"))
        Assert.Equal(Color.Black, Window.btnHourColour.ForeColor)
        Assert.Equal(Color.Black, Settings.HourHandColor)
    End Sub

    <Fact>
    Public Sub OkKeepsUntouchedDefaultColours()
        Open()
        Window.okButton.PerformClick()
        ' Colours that were never touched must come back from the saved file, not as empty values.
        Settings.Reload()
        Assert.Equal(Color.Red, Settings.SecondHandColor)
        Assert.Equal(Color.DarkGreen, Settings.PointsColor)
    End Sub
End Class
