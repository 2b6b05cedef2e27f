''' <summary>
''' Turns hour and rate text from two combo boxes into regular, overtime and gross pay shown in
''' three labels. Editing either box or pressing Clear blanks the labels, so results never outlive
''' the input they came from.
''' </summary>
Public Class Form1

    Private Sub Quit_Click(sender As Object, e As EventArgs) Handles Quit.Click
        Close()
    End Sub

    Private Sub Clear_Click(sender As Object, e As EventArgs) Handles Clear.Click
        ClearLabels()
    End Sub

    Public Sub ClearLabels()
        RegularText.Text = String.Empty
        GrossText.Text = String.Empty
        OvertimeText.Text = String.Empty
    End Sub

    Private Sub HoursComboBox_TextChanged(sender As Object, e As EventArgs) Handles HoursComboBox.TextChanged
        ClearLabels()
    End Sub

    Private Sub RateComboBox_TextChanged(sender As Object, e As EventArgs) Handles RateComboBox.TextChanged
        ClearLabels()
    End Sub

    ''' <summary>
    ''' Hours arrives as an Integer, so fractional hour text is already rounded before this runs.
    ''' </summary>
    Public Sub Calculation(hours As Integer, rate As Decimal)
        Dim OvertimePay As Decimal
        ' Hours over 40 pay 1.5 times the rate, or double with Holiday checked, and hours is then
        ' capped at 40; for example, 45 hours at 10 gives 75 overtime, 400 regular and 475 gross.
        If (hours > 40) And Holiday.Checked = False Then
            OvertimePay = (hours - 40) * 1.5 * rate
            OvertimeText.Text = OvertimePay
            hours = 40
        ElseIf (hours > 40) And Holiday.Checked = True Then
            OvertimePay = (hours - 40) * 2 * rate
            OvertimeText.Text = OvertimePay
            hours = 40
        End If
        Dim RegularPay As Decimal
        RegularPay = hours * rate
        RegularText.Text = RegularPay
        Dim GrossPay As Decimal
        ' When neither overtime branch runs, OvertimePay stays zero, so gross equals regular pay.
        GrossPay = RegularPay + OvertimePay
        GrossText.Text = GrossPay
    End Sub

    Private Sub Calculate_Click(sender As Object, e As EventArgs) Handles Calculate.Click
        ' Both texts convert implicitly, so empty, non-numeric or too large input is reported instead of calculated.
        Try
            Calculation(HoursComboBox.Text, RateComboBox.Text)
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            MessageBox.Show("Enter a number for hours and for rate.")
        End Try
    End Sub

End Class
