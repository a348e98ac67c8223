''' <summary>
''' Fills the form's low, high and date boxes, triggers its calculate link through a shared helper,
''' and checks the four result labels, the caption and the warning label.
''' </summary>
Public Class DataCalculatorFormTests

    Private Shared Function Calculate(form As DataCalculatorForm, low As String, high As String, read As String) As String()
        form.LowDataTextBox.Text = low
        form.HighDataTextBox.Text = high
        form.DateTextBox.Text = read
        ' OnLinkClicked is protected, so reflection calls it to raise LinkClicked as a click
        ' would, with no link in the event args.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(form.CalcLinkLabel, {New LinkLabelLinkClickedEventArgs(Nothing)})
        Return {form.Result0Label.Text, form.Result1Label.Text, form.Result2Label.Text, form.Result3Label.Text}
    End Function

    <Fact>
    Sub CalculatesInMillisecondsAndMicroseconds()
        Using form As New DataCalculatorForm
            form.Show()
            ' Both calculations share one read time, so only the checkbox differs between them.
            Dim read = New Date(2026, 12, 16, 12, 0, 0).ToString()
            Assert.Equal({"49", "17", "2", "47"}, Calculate(form, "65535", "65535", read))
            Assert.Equal("Running time since " & New Date(2026, 10, 27, 18, 57, 12).ToString(), form.ResultCaptionLabel.Text)
            form.MuCheckBox.Checked = True
            Assert.Equal({"0", "1", "11", "34"}, Calculate(form, "65535", "65535", read))
        End Using
    End Sub

    <Fact>
    Sub BadWordWarnsUntilAGoodCalculation()
        Using form As New DataCalculatorForm
            form.Show()
            ' 70000 exceeds 65535, the largest 16-bit word, so the results stay blank and the
            ' warning shows.
            Assert.Equal({"", "", "", ""}, Calculate(form, "70000", "0", Now.ToString()))
            Assert.True(form.WarningLabel.Visible)
            ' A valid calculation must clear the warning left by the bad one.
            Calculate(form, "0", "1", Now.ToString())
            Assert.False(form.WarningLabel.Visible)
        End Using
    End Sub
End Class
