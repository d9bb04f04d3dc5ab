''' <summary>
''' Starts the whole program through its application object and drives the main menu from inside the
''' running message loop. The tests check what the menu shows at start, and that leaving through
''' Exit saves settings. RunProgram blocks until the loop ends, so each test hands it a callback
''' that must close the menu. Any exception, or a menu left open, comes back as the failure to
''' assert on.
''' </summary>
Public Class AppTests
    Inherits FormsTest

    ''' <summary>
    ''' Runs the program through My.Application; once its loop runs, act is called with the menu.
    ''' </summary>
    Private Shared Function RunProgram(act As Action(Of winUCASCalculator.frmMain)) As Exception
        Dim failure As Exception = Nothing
        ' A Windows Forms timer only ticks while a message loop pumps, so the callback runs once
        ' the program is up, about 100 ms after Run starts.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' The timer is stopped first so the callback runs only once.
                                   timer.Stop()
                                   Dim menu = App.Forms.frmMain
                                   Try
                                       act(menu)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   ' The test relies on closing the menu to end Run, so a menu
                                   ' still open after the callback is reported and closed here
                                   ' rather than left hanging.
                                   If Not menu.IsDisposed Then
                                       ' If keeps an exception thrown by the callback instead of
                                       ' replacing it with this one.
                                       failure = If(failure, New InvalidOperationException("The menu is still open."))
                                       menu.Close()
                                   End If
                               End Sub
        timer.Start()
        App.Application.Run(New String() {})
        Return failure
    End Function

    <Fact>
    Public Sub StartShowsTheMenu()
        Dim shown As String = Nothing
        Dim failure = RunProgram(Sub(menu)
                                     shown = String.Join(",", menu.Visible, menu.lblName.Text, menu.pcbUCAS1.Image IsNot Nothing,
                                                         menu.pcbUCAS2.Image IsNot Nothing, menu.btnCalculate.Text,
                                                         menu.btnSettings.Text, menu.btnHelp.Text, menu.btnExit.Text)
                                     menu.Close()
                                 End Sub)
        Assert.Null(failure)
        Assert.Equal("True,UCAS Calculator,True,True,Calculate,Settings,Description,Exit", shown)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgramAndSavesSettings()
        Dim saved As Boolean
        ' The handler is hooked before the run so that a save during shutdown is seen.
        AddHandler App.Settings.SettingsSaving, Sub() saved = True
        Dim failure = RunProgram(Sub(menu)
                                     ' Each window is opened and left through its back button
                                     ' first, so Exit is pressed from the menu after a full round.
                                     menu.btnCalculate.PerformClick()
                                     App.Forms.frmCalculate.btnBack.PerformClick()
                                     menu.btnSettings.PerformClick()
                                     App.Forms.frmSettings.btnBack.PerformClick()
                                     menu.btnHelp.PerformClick()
                                     App.Forms.frmDescription.Back.PerformClick()
                                     menu.btnExit.PerformClick()
                                 End Sub)
        Assert.Null(failure)
        Assert.True(saved)
    End Sub
End Class
