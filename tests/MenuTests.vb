''' <summary>
''' Checks the menu buttons that lead to Settings and Description, and that each one returns to the
''' menu. A colour chosen in Settings must reach Settings, the menu, the calculator and both error
''' windows at once, including windows not yet shown.
''' </summary>
Public Class MenuTests
    Inherits FormsTest

    <Fact>
    Public Sub SettingsColourReachesEveryWindow()
        Dim menu = App.Forms.frmMain
        menu.Show()
        menu.btnSettings.PerformClick()
        Dim settings = App.Forms.frmSettings
        Assert.True(settings.Visible)
        Assert.False(menu.Visible)
        ' The checkbox enables the colour group. It is left checked so the radio buttons can be
        ' clicked.
        settings.ckbBgdC.Checked = True
        Assert.True(settings.grpBgdC.Enabled)
        settings.ckbBgdC.Checked = False
        Assert.False(settings.grpBgdC.Enabled)
        settings.ckbBgdC.Checked = True
        ' Orange maps to Color.Coral, and Default maps to the standard control back colour.
        Dim choices = {New With {.Button = settings.rdbGray, .Colour = Color.Gray},
                       New With {.Button = settings.rdbOrange, .Colour = Color.Coral},
                       New With {.Button = settings.rdbCyan, .Colour = Color.Cyan},
                       New With {.Button = settings.rdbDefault, .Colour = Control.DefaultBackColor}}
        For Each choice In choices
            choice.Button.PerformClick()
            For Each window As Form In {settings, menu, App.Forms.frmCalculate, App.Forms.frmAmountError, App.Forms.frmAmountError2}
                Assert.Equal(choice.Colour, window.BackColor)
            Next
        Next
        settings.btnBack.PerformClick()
        Assert.False(settings.Visible)
        Assert.True(menu.Visible)
    End Sub

    <Fact>
    Public Sub DescriptionShowsAndBackReturnsToTheMenu()
        Dim menu = App.Forms.frmMain
        menu.Show()
        menu.btnHelp.PerformClick()
        Dim description = App.Forms.frmDescription
        Assert.True(description.Visible)
        Assert.False(menu.Visible)
        ' The texts must match exactly, wording included.
        Assert.Equal("What is UCAS Calculator,How does it works,Credits",
                     String.Join(",", description.lblWhat.Text, description.lblHow.Text, description.lblCredits.Text))
        description.Back.PerformClick()
        Assert.False(description.Visible)
        Assert.True(menu.Visible)
    End Sub
End Class
