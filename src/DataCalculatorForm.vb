''' <summary>
''' Turns a running-time count, given as low and high 16-bit words, into days, hours, minutes and
''' seconds, then subtracts it from the read date to get the start time. Load fills the label array
''' that the calculate handler writes into, so results rely on Load having run.
''' </summary>
Public Class DataCalculatorForm

    ''' <summary>
    ''' Four slots, 0 to 3.
    ''' </summary>
    Private lbl(3) As Label
    Sub New()
        InitializeComponent()
        ' Must follow InitializeComponent, which creates the controls wired below.
        AddHandler Load, AddressOf DataCalculatorForm_Load
        AddHandler CalcLinkLabel.LinkClicked, AddressOf CalcLinkLabel_LinkClicked
        AddHandler HelpLinkLabel.MouseClick, AddressOf HelpLinkLabel_MouseClick
    End Sub

    Private Sub DataCalculatorForm_Load(sender As Object, e As EventArgs)
        lbl = {Result0Label, Result1Label, Result2Label, Result3Label}
        DateTextBox.Text = Now.ToString()
    End Sub

    Private Sub CalcLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim low, high As UShort, read As Date
        ' And, unlike AndAlso, runs all three parses even after one fails.
        Dim ok = UShort.TryParse(LowDataTextBox.Text, low) And UShort.TryParse(HighDataTextBox.Text, high) And Date.TryParse(DateTextBox.Text, read)
        WarningLabel.Visible = Not ok
        If Not ok Then Return
        ' A tick is 100 ns, so each count is scaled by 10 for μs or by 10000 for ms. For example,
        ' high 1 and low 0 give 65536 ms, shown as 0 days, 0 hours, 1 minute and 5 seconds.
        Dim span = TimeSpan.FromTicks((high * 65536L + low) * If(MuCheckBox.Checked, 10, 10000))
        Dim parts = {span.Days, span.Hours, span.Minutes, span.Seconds}
        For i = 0 To 3
            lbl(i).Text = parts(i)
        Next
        ResultCaptionLabel.Text = "Running time since " & (read - span).ToString()
    End Sub

    Private Sub HelpLinkLabel_MouseClick(sender As Object, e As MouseEventArgs)
        MessageBox.Show("Low data and High data: the low and high 16-bit words (0-65535) of a running-time count." & vbCrLf &
            "One count is 1 ms, or 1 μs when the box is checked; Date read is when they were read." & vbCrLf &
            "Calculate shows the running time in days, hours, minutes and seconds, and when it started.", Text)
    End Sub

End Class
