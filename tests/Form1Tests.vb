' Drives Form1 as the program creates it: shown (a hidden form's buttons ignore PerformClick),
' boxes filled, buttons clicked, the Results box read.
Public Class Form1Tests

    Private Shared Function ShowForm(name1 As String, dob1 As String, name2 As String, dob2 As String) As Form1
        Dim form As New Form1()
        form.Show()
        form.Controls("txtName1").Text = name1
        form.Controls("txtDOB1").Text = dob1
        form.Controls("txtName2").Text = name2
        form.Controls("txtDOB2").Text = dob2
        Return form
    End Function

    Private Shared Sub Click(form As Form1, button As String)
        CType(form.Controls(button), Button).PerformClick()
    End Sub

    ' The message box is modal: a timer started before the click reads its text (kept by Mono's
    ' message box form in msgbox_text) and closes it.
    Private Shared Function ClickAndReadMessage(form As Form1, button As String) As String
        Dim message As String = Nothing
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If open IsNot form Then
                            message = CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open))
                            open.Close()
                        End If
                    Next
                End Sub
            timer.Start()
            Click(form, button)
        End Using
        Return message
    End Function

    <Fact>
    Public Sub Analyze_ShowsBirthdaysCyclesAndAverage()
        Using form = ShowForm("Alice", "01/15/1990", "Bob", "03/01/2000")
            Click(form, "btnAnalyze")
            ' 3698 days apart: 18 into the 23-day cycle, 2 into the 28- and 33-day cycles.
            Dim results = form.Controls("txtResults").Text
            Assert.Contains("Alice was born on January 15, 1990 (Monday)", results)
            Assert.Contains("Bob was born on March 01, 2000 (Wednesday)", results)
            Assert.Contains("PHYSICAL CYCLE (23-DAY):     56.522%", results)
            Assert.Contains("SENSITIVITY CYCLE (28-DAY):  85.714%", results)
            Assert.Contains("COGNITIVE CYCLE (33-DAY):    87.879%", results)
            Assert.Contains("AVERAGE COMPATIBILITY:      76.705%", results)
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesNamesBirthdaysAndResults()
        Using form = ShowForm("Alice", "01/15/1990", "Bob", "03/01/2000")
            Click(form, "btnAnalyze")
            Click(form, "btnClear")
            For Each box In {"txtName1", "txtDOB1", "txtName2", "txtDOB2", "txtResults"}
                Assert.Equal("", form.Controls(box).Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData(" ", "01/15/1990", "03/01/2000", "Please enter both names.")>
    <InlineData("Bob", "1/15/1990", "03/01/2000", "Person One birthday must be MM/DD/YYYY.")>
    <InlineData("Bob", "01/15/1990", "02/30/2000", "Person Two birthday must be MM/DD/YYYY.")>
    Public Sub Analyze_RejectsBadInputAndLeavesResultsEmpty(name2 As String, dob1 As String, dob2 As String, message As String)
        Using form = ShowForm("Alice", dob1, name2, dob2)
            form.Controls("txtResults").Text = "earlier results"
            Assert.Equal(message, ClickAndReadMessage(form, "btnAnalyze"))
            Assert.Equal("", form.Controls("txtResults").Text)
        End Using
    End Sub

    ' Day gaps from the calendar: 2004 and 2000 have a Feb 29, 1900 has none.
    ' 1 day apart gives 91.304% in the 23-day cycle, 2 days 82.609%.
    <Theory>
    <InlineData("03/01/2004", "02/28/2004", "82.609")>
    <InlineData("02/29/2000", "03/01/2000", "91.304")>
    <InlineData("02/28/1900", "03/01/1900", "91.304")>
    Public Sub Analyze_CountsLeapDays(dob1 As String, dob2 As String, physical As String)
        Using form = ShowForm("Alice", dob1, "Bob", dob2)
            Click(form, "btnAnalyze")
            Assert.Contains($"PHYSICAL CYCLE (23-DAY):     {physical}%", form.Controls("txtResults").Text)
        End Using
    End Sub

End Class
