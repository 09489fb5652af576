Imports System.Windows.Forms
Imports AnalogHodiny.My
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens OptionsForm as the program does, with the settings kept below the test's own folder
''' (Mono puts them in $XDG_DATA_HOME), starting each test as a first start, with none saved.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected Shared ReadOnly Folder As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
    Protected Window As OptionsForm

    Protected Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder)
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
        Settings.Reload()
    End Sub

    Protected Sub Open()
        Window = New OptionsForm()
        Window.Show()
    End Sub

    ''' <summary>Clicks the button and hands the first other window that opens to answer; returns its title.</summary>
    Protected Function Click(button As Button, answer As Action(Of Form)) As String
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each other As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If other IsNot Window AndAlso title Is Nothing Then
                        timer.Stop()
                        title = other.Text
                        answer(other)
                    End If
                Next
            End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
        Return title
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Window?.Dispose()
    End Sub
End Class
