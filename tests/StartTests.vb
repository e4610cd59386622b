Imports System.Drawing
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class StartTests

    <Fact>
    Public Sub RunShowsTheMainFormAndSavesMySettingsWhenItCloses()
        Dim shown As Form = Nothing, background As Image = Nothing, saved = False, failure As Exception = Nothing
        ' WinForms needs an STA thread, and a separate thread lets the test wait with a timeout.
        Dim ui As New Thread(
            Sub()
                Try
                    ' Records whether settings are saved during shutdown.
                    AddHandler My.Settings.SettingsSaving, Sub() saved = True
                    Dim closeOnce As EventHandler = Nothing
                    ' Runs only on the first Idle, after the main form is shown, because it
                    ' removes itself.
                    closeOnce = Sub()
                                    RemoveHandler Application.Idle, closeOnce
                                    shown = My.Application.OpenForms(0)
                                    background = shown.BackgroundImage
                                    ' The test expects Run to return after this form closes.
                                    shown.Close()
                                End Sub
                    AddHandler Application.Idle, closeOnce
                    My.Application.Run(New String() {})
                Catch ex As Exception
                    ' Stored so the exception can fail the test after Join.
                    failure = ex
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ' The timeout turns a hung message loop into a failure.
        Assert.True(ui.Join(TimeSpan.FromSeconds(30)), "Run did not return after the main form closed")
        Assert.Null(failure)
        Assert.IsType(Of Form1)(shown)
        Assert.NotNull(background)
        Assert.True(saved, "My.Settings was not saved at shutdown")
    End Sub
End Class
