<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GOPRI
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox0001 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument16 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument17 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument18 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument19 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument20 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonFA As System.Windows.Forms.Button
    Friend WithEvents ButtonFC As System.Windows.Forms.Button
    Friend WithEvents ButtonFB As System.Windows.Forms.Button
    Friend WithEvents GroupBoxC2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxCS As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownCY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownCX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelC2 As System.Windows.Forms.Label
    Friend WithEvents LabelC1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxB2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBS As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownBY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownBX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelB2 As System.Windows.Forms.Label
    Friend WithEvents LabelB1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxS1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxC As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxCB As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxC As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxCU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonC As System.Windows.Forms.Button
    Friend WithEvents ComboBoxC As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxC As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxB As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB As System.Windows.Forms.Button
    Friend WithEvents ComboBoxB2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxB1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxA As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ComboBoxA2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxA1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxA As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxA2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAS As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownAY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownAX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelA2 As System.Windows.Forms.Label
    Friend WithEvents LabelA1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerA As System.Windows.Forms.DateTimePicker
    Friend WithEvents FontDialogA As System.Windows.Forms.FontDialog
    Friend WithEvents FontDialogB As System.Windows.Forms.FontDialog
    Friend WithEvents FontDialogC As System.Windows.Forms.FontDialog
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument21 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument22 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument23 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents PrintDocument24 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument25 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument27 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument28 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument29 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument30 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument31 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument32 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument33 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument34 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument26 As System.Drawing.Printing.PrintDocument

End Class
