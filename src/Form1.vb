Public Class Form1

    ''' <summary>
    ''' Days before each month in a common year, indexed by month - 1.
    ''' </summary>
    Private MonthOffsets() As Integer = {0, 31, 59, 90, 120, 151, 181, 212, 243, 273, 304, 334}

    ' calculate compatability
    Private Sub btnAnalyze_Click(sender As Object, e As EventArgs) Handles btnAnalyze.Click

        ' Cleared first so an input error never leaves old results showing.
        txtResults.Clear()

        ' check name input 
        If txtName1.Text.Trim() = "" OrElse txtName2.Text.Trim() = "" Then
            MessageBox.Show("Please enter both names.", "Input Error")
            Return
        End If

        ' try converting to date 
        Dim p1bday As Date
        If Not Date.TryParseExact(txtDOB1.Text, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, p1bday) Then
            MessageBox.Show("Person One birthday must be MM/DD/YYYY.", "Input Error")
            Return
        End If

        Dim p2bday As Date
        If Not Date.TryParseExact(txtDOB2.Text, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, p2bday) Then
            MessageBox.Show("Person Two birthday must be MM/DD/YYYY.", "Input Error")
            Return
        End If

        ' calculate days since jan 1 1800
        Dim P1TotalDays As Integer = ComputeTotalDays(p1bday)
        Dim P2TotalDays As Integer = ComputeTotalDays(p2bday)
        ' Abs gives the same result whichever person is entered first.
        Dim DaysDifference As Integer = Math.Abs(P1TotalDays - P2TotalDays)

        ' calculate days in cycle 
        Dim pcDays As Integer = Math.Abs(CInt(Math.Round(((DaysDifference / 23) - Math.Floor(DaysDifference / 23)) * 23)))
        Dim scDays As Integer = Math.Abs(CInt(Math.Round(((DaysDifference / 28) - Math.Floor(DaysDifference / 28)) * 28)))
        Dim ccDays As Integer = Math.Abs(CInt(Math.Round(((DaysDifference / 33) - Math.Floor(DaysDifference / 33)) * 33)))

        ' calculate cycle percent 
        Dim pcPercent As Double = Math.Abs(100 - ((2 * pcDays) * (1 / 23 * 100)))
        Dim scPercent As Double = Math.Abs(100 - ((2 * scDays) * (1 / 28 * 100)))
        Dim ccPercent As Double = Math.Abs(100 - ((2 * ccDays) * (1 / 33 * 100)))

        ' calculate avg percent 
        Dim avgPercent As Double = (pcPercent + scPercent + ccPercent) / 3

        ' Display results
        txtResults.AppendText("COMPATIBILITY ANALYSIS" & vbCrLf)
        txtResults.AppendText("----------------------" & vbCrLf & vbCrLf)
        txtResults.AppendText($"{txtName1.Text} was born on {p1bday:MMMM dd, yyyy} ({p1bday:dddd})" & vbCrLf)
        txtResults.AppendText($"{txtName2.Text} was born on {p2bday:MMMM dd, yyyy} ({p2bday:dddd})" & vbCrLf & vbCrLf)
        txtResults.AppendText($"PHYSICAL CYCLE (23-DAY):     {pcPercent:F3}%" & vbCrLf)
        txtResults.AppendText($"SENSITIVITY CYCLE (28-DAY):  {scPercent:F3}%" & vbCrLf)
        txtResults.AppendText($"COGNITIVE CYCLE (33-DAY):    {ccPercent:F3}%" & vbCrLf)
        txtResults.AppendText("                            --------" & vbCrLf)
        txtResults.AppendText($"AVERAGE COMPATIBILITY:      {avgPercent:F3}%" & vbCrLf)

    End Sub

    ' clear form
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtName1.Clear()
        txtDOB1.Clear()
        txtName2.Clear()
        txtDOB2.Clear()
        txtResults.Clear()
    End Sub

    ' Compute total days since 1/1/1800
    Private Function ComputeTotalDays(dob As Date) As Integer
        ' Extract year, month, day from date-of-birth 
        Dim y As Integer = dob.Year
        Dim m As Integer = dob.Month
        Dim d As Integer = dob.Day

        ' shift so days numbered starting at zero, at 1/1/1800

        y = y - 1800

        ' Each group of 4 years contains an extra day (leap year)
        Dim YearsDiv4 As Integer = y \ 4
        Dim YearsDiv100 As Integer = YearsDiv4 \ 25 ' to calculate for leap year in years divisible by 100
        ' Adding 200 lines the count up with 2000, the first multiple of 400 after 1800, so y =
        ' 200 gives 1.
        Dim YearsDiv400 As Integer = (y + 200) \ 400 ' add 200 years to account for leap year in years divisible by 400

        ' is this year divisible by 400? (yes - leap day)
        Dim IsLeapCentury As Integer = 0
        ' True only for years divisible by 400 (y = 200, 600, ...). That leap day is already
        ' counted in YearsDiv400, so it is taken out here and added back only from March on.
        If (YearsDiv4 * 4 = y) AndAlso (YearsDiv100 * 100 = y) AndAlso ((YearsDiv400 * 400) - 200) = y Then
            IsLeapCentury = 1
        End If

        ' Days since 1/1/1800
        Dim TotalDays As Integer = (365 * y) + YearsDiv4 - YearsDiv100 + YearsDiv400 - IsLeapCentury
        ' For example, 3/1/2000 gives 73048 + 59 + 0 + 1 = 73108.
        TotalDays = TotalDays + (MonthOffsets(m - 1) + d - 1)

        If m >= 3 Then
            TotalDays = TotalDays + IsLeapCentury
        End If

        ' The y \ 4 count already includes this year's own leap day, so it is removed before Feb
        ' 29. Century years are handled above instead.
        If (y Mod 4 = 0) AndAlso (y Mod 100 <> 0) AndAlso (m <= 2) Then
            TotalDays = TotalDays - 1
        End If

        Return TotalDays

    End Function

End Class
