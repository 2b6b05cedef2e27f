Public Class Form1Tests

    Private Shared Function ShownForm(hours As String, rate As String, Optional holiday As Boolean = False) As Form1
        Dim Form As New Form1()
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
            Form.Calculate.PerformClick()
            Form.RateComboBox.Text = "7.50"
            Assert.Equal({"", "", ""}, PayTexts(Form))
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Dim Form = ShownForm("", "")
        Dim Closed As Boolean
        AddHandler Form.FormClosed, Sub() Closed = True
        Form.Quit.PerformClick()
        Assert.True(Closed)
        Assert.True(Form.IsDisposed)
    End Sub

    ' Clicks Calculate and closes each message box that it opens; returns the pay texts and whether one opened.
    Private Shared Function ReportedPay(hours As String, rate As String, ByRef reported As Boolean) As String()
        Dim Shown As Boolean
        Using Form = ShownForm(hours, rate), Closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler Closer.Tick, Sub()
                                        For Each Open In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Form).ToList()
                                            Shown = True
                                            Open.Close()
                                        Next
                                    End Sub
            Form.Calculate.PerformClick()
            reported = Shown
            Return PayTexts(Form)
        End Using
    End Function

    <Fact>
    Public Sub CalculateReportsEmptyNonNumericOrTooLargeInput()
        For Each Pair In {({"", "12.00"}), ({"45", "abc"}), ({"3000000000", "12.00"})}
            Dim Reported As Boolean
            Assert.Equal({"", "", ""}, ReportedPay(Pair(0), Pair(1), Reported))
            Assert.True(Reported, String.Join(" ", Pair))
        Next
    End Sub

End Class
