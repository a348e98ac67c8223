<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataCalculatorForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        LowDataLabel = New Label With {.Text = "Low data", .Location = New Point(12, 12)}
        LowDataTextBox = New TextBox With {.Location = New Point(122, 12)}
        UnitLabel5 = New Label With {.Text = "counts", .Location = New Point(232, 12)}
        UnitLabel11 = New Label With {.Text = "(0-65535)", .Location = New Point(342, 12)}
        HighDataLabel = New Label With {.Text = "High data", .Location = New Point(12, 37)}
        HighDataTextBox = New TextBox With {.Location = New Point(122, 37)}
        UnitLabel6 = New Label With {.Text = "x 65536 counts", .Location = New Point(232, 37)}
        UnitLabel13 = New Label With {.Text = "(0-65535)", .Location = New Point(342, 37)}
        DateLabel = New Label With {.Text = "Date read", .Location = New Point(12, 62)}
        DateTextBox = New TextBox With {.Location = New Point(122, 62), .Width = 210}
        UnitLabel36 = New Label With {.Text = "local time", .Location = New Point(342, 62)}
        MuCheckBox = New CheckBox With {.Text = "1 count = 1 μs", .Location = New Point(12, 87)}
        UnitLabel52 = New Label With {.Text = "(else 1 ms)", .Location = New Point(122, 87)}
        CalcLinkLabel = New LinkLabel With {.Text = "Calculate", .Location = New Point(342, 87)}
        ResultCaptionLabel = New Label With {.Text = "Running time", .Location = New Point(12, 112), .AutoSize = True}
        Result0Label = New Label With {.Location = New Point(12, 137)}
        UnitLabel7 = New Label With {.Text = "days", .Location = New Point(122, 137)}
        Result1Label = New Label With {.Location = New Point(12, 162)}
        UnitLabel8 = New Label With {.Text = "hours", .Location = New Point(122, 162)}
        Result2Label = New Label With {.Location = New Point(12, 187)}
        UnitLabel9 = New Label With {.Text = "minutes", .Location = New Point(122, 187)}
        Result3Label = New Label With {.Location = New Point(12, 212)}
        UnitLabel10 = New Label With {.Text = "seconds", .Location = New Point(122, 212)}
        WarningLabel = New Label With {.Text = "Enter whole numbers 0-65535 and a date.", .Location = New Point(12, 237), .AutoSize = True, .ForeColor = Color.Red, .Visible = False}
        HelpLinkLabel = New LinkLabel With {.Text = "Help", .Location = New Point(342, 237)}
        LogoPictureBox = New PictureBox With {.Location = New Point(452, 12)}
        Controls.AddRange({LowDataLabel, LowDataTextBox, UnitLabel5, UnitLabel11, HighDataLabel, HighDataTextBox, UnitLabel6, UnitLabel13, DateLabel, DateTextBox, UnitLabel36, MuCheckBox, UnitLabel52, CalcLinkLabel, ResultCaptionLabel, Result0Label, UnitLabel7, Result1Label, UnitLabel8, Result2Label, UnitLabel9, Result3Label, UnitLabel10, WarningLabel, HelpLinkLabel, LogoPictureBox})
        ClientSize = New Size(564, 272)
        Text = "Data Calculator"
    End Sub

    Friend WithEvents LowDataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LowDataLabel As System.Windows.Forms.Label
    Friend WithEvents HighDataTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HighDataLabel As System.Windows.Forms.Label
    Friend WithEvents ResultCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents MuCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents CalcLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents Result0Label As System.Windows.Forms.Label
    Friend WithEvents UnitLabel52 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel6 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel8 As System.Windows.Forms.Label
    Friend WithEvents Result1Label As System.Windows.Forms.Label
    Friend WithEvents UnitLabel7 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel10 As System.Windows.Forms.Label
    Friend WithEvents Result2Label As System.Windows.Forms.Label
    Friend WithEvents UnitLabel13 As System.Windows.Forms.Label
    Friend WithEvents Result3Label As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel36 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel9 As System.Windows.Forms.Label
    Friend WithEvents UnitLabel11 As System.Windows.Forms.Label
    Friend WithEvents HelpLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents UnitLabel5 As System.Windows.Forms.Label
End Class
