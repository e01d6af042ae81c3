<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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

    Friend WithEvents Button901 As System.Windows.Forms.Button
    Friend WithEvents Button902 As System.Windows.Forms.Button
    Friend WithEvents Button903 As System.Windows.Forms.Button
    Friend WithEvents Label901 As System.Windows.Forms.Label
    Friend WithEvents TextBox901 As System.Windows.Forms.TextBox
    Friend WithEvents Label902 As System.Windows.Forms.Label
    Friend WithEvents TextBox902 As System.Windows.Forms.TextBox
    Friend WithEvents Label903 As System.Windows.Forms.Label
    Friend WithEvents TextBox903 As System.Windows.Forms.TextBox
    Friend WithEvents Label904 As System.Windows.Forms.Label
    Friend WithEvents TextBox904 As System.Windows.Forms.TextBox
    Friend WithEvents Label905 As System.Windows.Forms.Label
    Friend WithEvents TextBox905 As System.Windows.Forms.TextBox
    Friend WithEvents Label906 As System.Windows.Forms.Label
    Friend WithEvents TextBox906 As System.Windows.Forms.TextBox
    Friend WithEvents Label907 As System.Windows.Forms.Label
    Friend WithEvents TextBox907 As System.Windows.Forms.TextBox
    Friend WithEvents Label908 As System.Windows.Forms.Label
    Friend WithEvents TextBox908 As System.Windows.Forms.TextBox
    Friend WithEvents Label909 As System.Windows.Forms.Label
    Friend WithEvents TextBox909 As System.Windows.Forms.TextBox
    Friend WithEvents Label910 As System.Windows.Forms.Label
    Friend WithEvents TextBox910 As System.Windows.Forms.TextBox
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button901 = New System.Windows.Forms.Button
        Me.Button902 = New System.Windows.Forms.Button
        Me.Button903 = New System.Windows.Forms.Button
        Me.Label901 = New System.Windows.Forms.Label
        Me.TextBox901 = New System.Windows.Forms.TextBox
        Me.Label902 = New System.Windows.Forms.Label
        Me.TextBox902 = New System.Windows.Forms.TextBox
        Me.Label903 = New System.Windows.Forms.Label
        Me.TextBox903 = New System.Windows.Forms.TextBox
        Me.Label904 = New System.Windows.Forms.Label
        Me.TextBox904 = New System.Windows.Forms.TextBox
        Me.Label905 = New System.Windows.Forms.Label
        Me.TextBox905 = New System.Windows.Forms.TextBox
        Me.Label906 = New System.Windows.Forms.Label
        Me.TextBox906 = New System.Windows.Forms.TextBox
        Me.Label907 = New System.Windows.Forms.Label
        Me.TextBox907 = New System.Windows.Forms.TextBox
        Me.Label908 = New System.Windows.Forms.Label
        Me.TextBox908 = New System.Windows.Forms.TextBox
        Me.Label909 = New System.Windows.Forms.Label
        Me.TextBox909 = New System.Windows.Forms.TextBox
        Me.Label910 = New System.Windows.Forms.Label
        Me.TextBox910 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Button901
        '
        Me.Button901.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button901.Location = New System.Drawing.Point(16, 8)
        Me.Button901.Name = "Button901"
        Me.Button901.Size = New System.Drawing.Size(176, 32)
        Me.Button901.TabIndex = 0
        Me.Button901.Text = "計算処理"
        '
        'Button902
        '
        Me.Button902.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button902.Location = New System.Drawing.Point(344, 8)
        Me.Button902.Name = "Button902"
        Me.Button902.Size = New System.Drawing.Size(80, 24)
        Me.Button902.TabIndex = 1
        Me.Button902.Text = "OK"
        '
        'Button903
        '
        Me.Button903.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button903.Location = New System.Drawing.Point(344, 36)
        Me.Button903.Name = "Button903"
        Me.Button903.Size = New System.Drawing.Size(80, 24)
        Me.Button903.TabIndex = 2
        Me.Button903.Text = "キャンセル"
        '
        'Label901
        '
        Me.Label901.Location = New System.Drawing.Point(16, 72)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(296, 24)
        Me.Label901.TabIndex = 3
        Me.Label901.Text = "影響半径   R (m)"
        '
        'TextBox901
        '
        Me.TextBox901.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox901.Location = New System.Drawing.Point(312, 72)
        Me.TextBox901.Multiline = True
        Me.TextBox901.Name = "TextBox901"
        Me.TextBox901.ReadOnly = True
        Me.TextBox901.Size = New System.Drawing.Size(112, 24)
        Me.TextBox901.TabIndex = 4
        Me.TextBox901.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label902
        '
        Me.Label902.Location = New System.Drawing.Point(16, 100)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(296, 24)
        Me.Label902.TabIndex = 5
        Me.Label902.Text = "掘削部全体の必要揚水量   Qo (m3/min)"
        '
        'TextBox902
        '
        Me.TextBox902.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox902.Location = New System.Drawing.Point(312, 100)
        Me.TextBox902.Multiline = True
        Me.TextBox902.Name = "TextBox902"
        Me.TextBox902.ReadOnly = True
        Me.TextBox902.Size = New System.Drawing.Size(112, 24)
        Me.TextBox902.TabIndex = 6
        Me.TextBox902.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label903
        '
        Me.Label903.Location = New System.Drawing.Point(16, 128)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(296, 24)
        Me.Label903.TabIndex = 7
        Me.Label903.Text = "1本当りの可能揚水量   qo (m3/min)"
        '
        'TextBox903
        '
        Me.TextBox903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox903.Location = New System.Drawing.Point(312, 128)
        Me.TextBox903.Multiline = True
        Me.TextBox903.Name = "TextBox903"
        Me.TextBox903.ReadOnly = True
        Me.TextBox903.Size = New System.Drawing.Size(112, 24)
        Me.TextBox903.TabIndex = 8
        Me.TextBox903.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label904
        '
        Me.Label904.Location = New System.Drawing.Point(16, 156)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(296, 24)
        Me.Label904.TabIndex = 9
        Me.Label904.Text = "1本当りの可能揚水量   q＝ξ・qo (m3/min)"
        '
        'TextBox904
        '
        Me.TextBox904.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox904.Location = New System.Drawing.Point(312, 156)
        Me.TextBox904.Multiline = True
        Me.TextBox904.Name = "TextBox904"
        Me.TextBox904.ReadOnly = True
        Me.TextBox904.Size = New System.Drawing.Size(112, 24)
        Me.TextBox904.TabIndex = 10
        Me.TextBox904.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label905
        '
        Me.Label905.Location = New System.Drawing.Point(16, 184)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(296, 24)
        Me.Label905.TabIndex = 11
        Me.Label905.Text = "必要本数   n＝f・Qo/q (本)"
        '
        'TextBox905
        '
        Me.TextBox905.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox905.Location = New System.Drawing.Point(312, 184)
        Me.TextBox905.Multiline = True
        Me.TextBox905.Name = "TextBox905"
        Me.TextBox905.ReadOnly = True
        Me.TextBox905.Size = New System.Drawing.Size(112, 24)
        Me.TextBox905.TabIndex = 12
        Me.TextBox905.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label906
        '
        Me.Label906.Location = New System.Drawing.Point(16, 212)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(296, 24)
        Me.Label906.TabIndex = 13
        Me.Label906.Text = "配置本数   nd (本)"
        '
        'TextBox906
        '
        Me.TextBox906.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox906.Location = New System.Drawing.Point(312, 212)
        Me.TextBox906.Multiline = True
        Me.TextBox906.Name = "TextBox906"
        Me.TextBox906.ReadOnly = True
        Me.TextBox906.Size = New System.Drawing.Size(112, 24)
        Me.TextBox906.TabIndex = 14
        Me.TextBox906.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label907
        '
        Me.Label907.Location = New System.Drawing.Point(16, 240)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(296, 24)
        Me.Label907.TabIndex = 15
        Me.Label907.Text = "総揚水量   Qw＝nd・q (m3/min)"
        '
        'TextBox907
        '
        Me.TextBox907.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox907.Location = New System.Drawing.Point(312, 240)
        Me.TextBox907.Multiline = True
        Me.TextBox907.Name = "TextBox907"
        Me.TextBox907.ReadOnly = True
        Me.TextBox907.Size = New System.Drawing.Size(112, 24)
        Me.TextBox907.TabIndex = 16
        Me.TextBox907.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label908
        '
        Me.Label908.Location = New System.Drawing.Point(16, 268)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(296, 24)
        Me.Label908.TabIndex = 17
        Me.Label908.Text = "井戸関数   W(u)"
        '
        'TextBox908
        '
        Me.TextBox908.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox908.Location = New System.Drawing.Point(312, 268)
        Me.TextBox908.Multiline = True
        Me.TextBox908.Name = "TextBox908"
        Me.TextBox908.ReadOnly = True
        Me.TextBox908.Size = New System.Drawing.Size(112, 24)
        Me.TextBox908.TabIndex = 18
        Me.TextBox908.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label909
        '
        Me.Label909.Location = New System.Drawing.Point(16, 296)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(296, 24)
        Me.Label909.TabIndex = 19
        Me.Label909.Text = "変数   u"
        '
        'TextBox909
        '
        Me.TextBox909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox909.Location = New System.Drawing.Point(312, 296)
        Me.TextBox909.Multiline = True
        Me.TextBox909.Name = "TextBox909"
        Me.TextBox909.ReadOnly = True
        Me.TextBox909.Size = New System.Drawing.Size(112, 24)
        Me.TextBox909.TabIndex = 20
        Me.TextBox909.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label910
        '
        Me.Label910.Location = New System.Drawing.Point(16, 324)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(408, 24)
        Me.Label910.TabIndex = 21
        Me.Label910.Text = "各層の影響半径 Ri (m)・揚水量 Qoi (m3/min)"
        '
        'TextBox910
        '
        Me.TextBox910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox910.Location = New System.Drawing.Point(16, 348)
        Me.TextBox910.Multiline = True
        Me.TextBox910.Name = "TextBox910"
        Me.TextBox910.ReadOnly = True
        Me.TextBox910.Size = New System.Drawing.Size(408, 160)
        Me.TextBox910.TabIndex = 22
        '
        'Form9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(440, 544)
        Me.Controls.Add(Me.TextBox910)
        Me.Controls.Add(Me.Label910)
        Me.Controls.Add(Me.TextBox909)
        Me.Controls.Add(Me.Label909)
        Me.Controls.Add(Me.TextBox908)
        Me.Controls.Add(Me.Label908)
        Me.Controls.Add(Me.TextBox907)
        Me.Controls.Add(Me.Label907)
        Me.Controls.Add(Me.TextBox906)
        Me.Controls.Add(Me.Label906)
        Me.Controls.Add(Me.TextBox905)
        Me.Controls.Add(Me.Label905)
        Me.Controls.Add(Me.TextBox904)
        Me.Controls.Add(Me.Label904)
        Me.Controls.Add(Me.TextBox903)
        Me.Controls.Add(Me.Label903)
        Me.Controls.Add(Me.TextBox902)
        Me.Controls.Add(Me.Label902)
        Me.Controls.Add(Me.TextBox901)
        Me.Controls.Add(Me.Label901)
        Me.Controls.Add(Me.Button903)
        Me.Controls.Add(Me.Button902)
        Me.Controls.Add(Me.Button901)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Form9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "揚水量・ディープウエル本数の決定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
