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
