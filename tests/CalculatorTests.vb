''' <summary>
''' Checks the calculator window reached from the menu: the table shown for the picked
''' qualification, three counts turned into a points total, error windows for wrong counts,
''' clearing, and the save notice. OpenCalculator goes through the menu's button so each test starts
''' where a user would. Calculate fills the combo box and the three boxes, clicks calculate and
''' reads the result label. Each test gets fresh default windows from the FormsTest base.
''' </summary>
Public Class CalculatorTests
    Inherits FormsTest

    ''' <summary>Opens the calculator from the menu, as the user does.</summary>
    Private Shared Function OpenCalculator() As winUCASCalculator.frmCalculate
        App.Forms.frmMain.Show()
        App.Forms.frmMain.btnCalculate.PerformClick()
        Return App.Forms.frmCalculate
    End Function

    Private Shared Function Calculate(qualification As Integer, p As String, m As String, d As String) As String
        Dim calculator = App.Forms.frmCalculate
        calculator.cmbQual.SelectedIndex = qualification
        calculator.txtP.Text = p
        calculator.txtM.Text = m
        calculator.txtD.Text = d
        calculator.btnCal.PerformClick()
        Return calculator.lblResult.Text
    End Function

    <Fact>
    Public Sub CalculateOpensAndBackReturnsToTheMenu()
        Dim calculator = OpenCalculator()
        Assert.True(calculator.Visible)
        Assert.False(App.Forms.frmMain.Visible)
        calculator.btnBack.PerformClick()
        Assert.False(calculator.Visible)
        Assert.True(App.Forms.frmMain.Visible)
    End Sub

    <Fact>
    Public Sub QualificationShowsOnlyItsTable()
        Dim calculator = OpenCalculator()
        ' Joins the visibility of both tables' picture and label into one string, so each state is
        ' checked in a single assert.
        Dim tables = Function() String.Join(",", calculator.pbx90Table.Visible, calculator.lbl90Table.Visible,
                                            calculator.pbx180Table.Visible, calculator.lbl180Table.Visible)
        Assert.Equal("False,False,False,False", tables())
        calculator.cmbQual.SelectedIndex = 0
        Assert.Equal("True,True,False,False", tables())
        calculator.cmbQual.SelectedIndex = 1
        Assert.Equal("False,False,True,True", tables())
    End Sub

    <Fact>
    Public Sub CalculateGivesTariffPoints()
        OpenCalculator()
        ' The counts 2+3+4 make 9 and 6+6+6 make 18, the same figures the two error windows name.
        Assert.Equal("740", Calculate(0, "2", "3", "4"))
        Assert.Equal("1440", Calculate(1, "6", "6", "6"))
        ' With no qualification picked no count is checked.
        Assert.Equal("240", Calculate(-1, "1", "1", "1"))
        Assert.False(App.Forms.frmAmountError.Visible OrElse App.Forms.frmAmountError2.Visible)
    End Sub

    <Fact>
    Public Sub WrongCountShowsItsErrorAndEmptiesTheBoxes()
        Dim calculator = OpenCalculator()
        ' Window is cast to Form so that both entries share one anonymous type in the array. Each
        ' entry pairs a qualification with its error window and that window's OK button.
        Dim errors = {New With {.Qualification = 0, .Window = CType(App.Forms.frmAmountError, Form), .Ok = App.Forms.frmAmountError.btnOk},
                      New With {.Qualification = 1, .Window = CType(App.Forms.frmAmountError2, Form), .Ok = App.Forms.frmAmountError2.btnOk}}
        For Each wrong In errors
            ' A non-numeric count leaves the result at 0, hides the calculator behind the error
            ' window and empties all three boxes.
            Assert.Equal("0", Calculate(wrong.Qualification, "1", "1", "x"))
            Assert.False(calculator.Visible)
            Assert.True(wrong.Window.Visible)
            Assert.Equal("", calculator.txtP.Text & calculator.txtM.Text & calculator.txtD.Text)
            ' OK hides the error window and brings the calculator back, ready for the next
            ' qualification.
            wrong.Ok.PerformClick()
            Assert.False(wrong.Window.Visible)
            Assert.True(calculator.Visible)
        Next
        ' Each error window names its own figure: 9 for the first qualification and 18 for the
        ' second.
        Assert.Contains("9", App.Forms.frmAmountError.lblAmountError.Text)
        Assert.Contains("18", App.Forms.frmAmountError2.lblAmountError.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxesAndResult()
        Dim calculator = OpenCalculator()
        Calculate(0, "2", "3", "4")
        calculator.btnClear.PerformClick()
        Assert.Equal("", calculator.txtP.Text & calculator.txtM.Text & calculator.txtD.Text)
        Assert.Equal("0", calculator.lblResult.Text)
    End Sub

    <Fact>
    Public Sub SaveShowsANoticeThatClosesAlone()
        Dim calculator = OpenCalculator()
        calculator.btnSave.PerformClick()
        Dim notice = App.Forms.frmWIP
        Assert.True(notice.Visible)
        Assert.Equal("Not implemented yet!", notice.lblNIY.Text)
        notice.btnClose.PerformClick()
        ' Unlike the other windows, which are hidden, the notice is closed and so disposed, while
        ' the calculator stays shown.
        Assert.True(notice.IsDisposed)
        Assert.True(calculator.Visible)
    End Sub
End Class
