''' <summary>
''' Drives the payroll window Form1 through its controls as a user would. Each test builds a shown
''' form with typed hours, rate and holiday flag, clicks buttons with PerformClick, and reads the
''' three pay boxes in regular, overtime and gross order. Pay cases assert the computed text. Other
''' cases check that Clear, edits to hours or rate, and Quit reset or close the window. Invalid
''' input is expected to raise a dialog, which a timer closes and counts.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm(hours As String, rate As String, Optional holiday As Boolean = False) As Form1
        Dim Form As New Form1()
        ' Shown before input is set so the buttons are visible, which PerformClick needs before it
        ' raises Click.
        Form.Show()
        Form.HoursComboBox.Text = hours
        Form.RateComboBox.Text = rate
        Form.Holiday.Checked = holiday
        Return Form
    End Function

    Private Shared Function PayTexts(form As Form1) As String()
        Return {form.RegularText.Text, form.OvertimeText.Text, form.GrossText.Text}
    End Function

    Private Shared Function CalculatedPay(hours As String, rate As String, Optional holiday As Boolean = False) As String()
        Using Form = ShownForm(hours, rate, holiday)
            Form.Calculate.PerformClick()
            Return PayTexts(Form)
        End Using
    End Function

    <Fact>
    Public Sub StartShowsTheInputsPayBoxesAndButtons()
        Using Form = ShownForm("", "")
            Assert.Equal({"20"}, Form.HoursComboBox.Items.Cast(Of String)())
            Assert.Equal({"7.50", "12.00"}, Form.RateComboBox.Items.Cast(Of String)())
            Assert.Equal("Holiday?", Form.Holiday.Text)
            Assert.Equal({"Regular Pay", "Overtime Pay", "Gross Pay"}, {Form.RegularLabel.Text, Form.OvertimeLabel.Text, Form.GrossLabel.Text})
            Assert.Equal({"&Calculate", "Clea&r", "&Quit"}, {Form.Calculate.Text, Form.Clear.Text, Form.Quit.Text})
            Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        End Using
    End Sub

    <Fact>
    Public Sub CalculatePaysRegularOvertimeAndHolidayOvertime()
        ' At 45 hours and 12.00, regular pay is 40 × 12 = 480.00 and overtime is 5 × 12 × 1.5 =
        ' 90, or 5 × 12 × 2 = 120.00 on a holiday; 40 hours leaves the overtime box empty.
        Assert.Equal({"480.00", "", "480.00"}, CalculatedPay("40", "12.00"))
        Assert.Equal({"480.00", "90", "570.00"}, CalculatedPay("45", "12.00"))
        Assert.Equal({"480.00", "120.00", "600.00"}, CalculatedPay("45", "12.00", holiday:=True))
    End Sub

    <Fact>
    Public Sub ClearEmptiesThePayBoxes()
        Using Form = ShownForm("45", "12.00")
            Form.Calculate.PerformClick()
            Form.Clear.PerformClick()
            Assert.Equal({"", "", ""}, PayTexts(Form))
        End Using
    End Sub

    <Fact>
    Public Sub ChangingHoursOrRateEmptiesThePayBoxes()
        Using Form = ShownForm("45", "12.00")
            Form.Calculate.PerformClick()
            Form.HoursComboBox.Text = "44"
            Assert.Equal({"", "", ""}, PayTexts(Form))
            ' Recalculating refills the boxes so the rate change is tested on its own.
            Form.Calculate.PerformClick()
            Form.RateComboBox.Text = "7.50"
            Assert.Equal({"", "", ""}, PayTexts(Form))
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        ' No Using block, since Quit is expected to dispose the form itself.
        Dim Form = ShownForm("", "")
        Dim Closed As Boolean
        AddHandler Form.FormClosed, Sub() Closed = True
        Form.Quit.PerformClick()
        Assert.True(Closed)
        Assert.True(Form.IsDisposed)
    End Sub

    <Fact>
    Public Sub CalculateReportsEmptyNonNumericOrTooLargeInput()
        Dim Reported As Integer
        ' A Windows Forms timer ticks inside the dialog's message loop, closing and counting each
        ' open window that is not a Form1, so the click that raised a dialog can return; 3 means
        ' one dialog per bad input.
        Using Closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler Closer.Tick, Sub()
                                        For Each Open In Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f IsNot Form1).ToList()
                                            Reported += 1
                                            Open.Close()
                                        Next
                                    End Sub
            Assert.Equal({"", "", ""}, CalculatedPay("", "12.00"))
            Assert.Equal({"", "", ""}, CalculatedPay("45", "abc"))
            Assert.Equal({"", "", ""}, CalculatedPay("3000000000", "12.00"))
        End Using
        Assert.Equal(3, Reported)
    End Sub

End Class
