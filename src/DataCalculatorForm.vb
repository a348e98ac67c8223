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

End Class
