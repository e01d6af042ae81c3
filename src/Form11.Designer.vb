<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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

    Friend WithEvents TabControl1101 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1101 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1102 As System.Windows.Forms.TabPage
    Friend WithEvents Label1101 As System.Windows.Forms.Label
    Friend WithEvents TextBox1101 As System.Windows.Forms.TextBox
    Friend WithEvents Label1102 As System.Windows.Forms.Label
    Friend WithEvents TextBox1102 As System.Windows.Forms.TextBox
    Friend WithEvents Label1103 As System.Windows.Forms.Label
    Friend WithEvents TextBox1103 As System.Windows.Forms.TextBox
    Friend WithEvents Label1104 As System.Windows.Forms.Label
    Friend WithEvents TextBox1104 As System.Windows.Forms.TextBox
    Friend WithEvents Label1105 As System.Windows.Forms.Label
    Friend WithEvents TextBox1105 As System.Windows.Forms.TextBox
    Friend WithEvents Label1106 As System.Windows.Forms.Label
    Friend WithEvents TextBox1106 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1101 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1102 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1101 As System.Windows.Forms.Button
    Friend WithEvents Button1102 As System.Windows.Forms.Button
    Friend WithEvents Button1103 As System.Windows.Forms.Button
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1101 = New System.Windows.Forms.TabControl
        Me.TabPage1101 = New System.Windows.Forms.TabPage
        Me.TabPage1102 = New System.Windows.Forms.TabPage
        Me.Label1101 = New System.Windows.Forms.Label
        Me.TextBox1101 = New System.Windows.Forms.TextBox
        Me.Label1102 = New System.Windows.Forms.Label
        Me.TextBox1102 = New System.Windows.Forms.TextBox
        Me.Label1103 = New System.Windows.Forms.Label
        Me.TextBox1103 = New System.Windows.Forms.TextBox
        Me.Label1104 = New System.Windows.Forms.Label
        Me.TextBox1104 = New System.Windows.Forms.TextBox
        Me.Label1105 = New System.Windows.Forms.Label
        Me.TextBox1105 = New System.Windows.Forms.TextBox
        Me.Label1106 = New System.Windows.Forms.Label
        Me.TextBox1106 = New System.Windows.Forms.TextBox
        Me.DataGridView1101 = New System.Windows.Forms.DataGridView
        Me.DataGridView1102 = New System.Windows.Forms.DataGridView
        Me.Column1101 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1102 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1103 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1104 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1105 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1106 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1107 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1108 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1109 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1110 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1111 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1112 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1113 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1114 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1101 = New System.Windows.Forms.Button
        Me.Button1102 = New System.Windows.Forms.Button
        Me.Button1103 = New System.Windows.Forms.Button
        Me.TabControl1101.SuspendLayout()
        Me.TabPage1101.SuspendLayout()
        Me.TabPage1102.SuspendLayout()
        CType(Me.DataGridView1101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1102, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1101
        '
        Me.TabControl1101.Controls.Add(Me.TabPage1101)
        Me.TabControl1101.Controls.Add(Me.TabPage1102)
        Me.TabControl1101.Location = New System.Drawing.Point(8, 48)
        Me.TabControl1101.Name = "TabControl1101"
        Me.TabControl1101.SelectedIndex = 0
        Me.TabControl1101.Size = New System.Drawing.Size(600, 520)
        Me.TabControl1101.TabIndex = 0
        '
        'TabPage1101
        '
        Me.TabPage1101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1101.Controls.Add(Me.Label1101)
        Me.TabPage1101.Controls.Add(Me.TextBox1101)
        Me.TabPage1101.Controls.Add(Me.Label1102)
        Me.TabPage1101.Controls.Add(Me.TextBox1102)
        Me.TabPage1101.Controls.Add(Me.Label1103)
        Me.TabPage1101.Controls.Add(Me.TextBox1103)
        Me.TabPage1101.Controls.Add(Me.DataGridView1101)
        Me.TabPage1101.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1101.Name = "TabPage1101"
        Me.TabPage1101.Size = New System.Drawing.Size(592, 494)
        Me.TabPage1101.TabIndex = 0
        Me.TabPage1101.Text = "定常状態"
        '
        'Label1101
        '
        Me.Label1101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1101.Location = New System.Drawing.Point(16, 16)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(216, 24)
        Me.Label1101.TabIndex = 10
        Me.Label1101.Text = "計画低下量　　　　S (m)"
        Me.Label1101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1101
        '
        Me.TextBox1101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1101.Location = New System.Drawing.Point(232, 16)
        Me.TextBox1101.Name = "TextBox1101"
        Me.TextBox1101.ReadOnly = True
        Me.TextBox1101.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1101.TabIndex = 0
        Me.TextBox1101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1102
        '
        Me.Label1102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1102.Location = New System.Drawing.Point(16, 44)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(216, 24)
        Me.Label1102.TabIndex = 11
        Me.Label1102.Text = "フィルター長　　　FL(m)"
        Me.Label1102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1102
        '
        Me.TextBox1102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1102.Location = New System.Drawing.Point(232, 44)
        Me.TextBox1102.Name = "TextBox1102"
        Me.TextBox1102.ReadOnly = True
        Me.TextBox1102.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1102.TabIndex = 1
        Me.TextBox1102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1103
        '
        Me.Label1103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1103.Location = New System.Drawing.Point(16, 72)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(216, 24)
        Me.Label1103.TabIndex = 12
        Me.Label1103.Text = "必要揚水量　　qb(m3/min)"
        Me.Label1103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1103
        '
        Me.TextBox1103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1103.Location = New System.Drawing.Point(232, 72)
        Me.TextBox1103.Name = "TextBox1103"
        Me.TextBox1103.ReadOnly = True
        Me.TextBox1103.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1103.TabIndex = 2
        Me.TextBox1103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView1101
        '
        Me.DataGridView1101.AllowUserToAddRows = False
        Me.DataGridView1101.AllowUserToDeleteRows = False
        Me.DataGridView1101.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1101, Me.Column1102, Me.Column1103, Me.Column1104, Me.Column1105, Me.Column1106, Me.Column1107})
        Me.DataGridView1101.Location = New System.Drawing.Point(16, 104)
        Me.DataGridView1101.Name = "DataGridView1101"
        Me.DataGridView1101.ReadOnly = True
        Me.DataGridView1101.RowHeadersVisible = False
        Me.DataGridView1101.Size = New System.Drawing.Size(560, 376)
        Me.DataGridView1101.TabIndex = 3
        '
        'Column1101
        '
        Me.Column1101.HeaderText = "No"
        Me.Column1101.Name = "Column1101"
        Me.Column1101.Width = 40
        '
        'Column1102
        '
        Me.Column1102.HeaderText = "Ｘ座標(m)"
        Me.Column1102.Name = "Column1102"
        Me.Column1102.Width = 80
        '
        'Column1103
        '
        Me.Column1103.HeaderText = "Ｙ座標(m)"
        Me.Column1103.Name = "Column1103"
        Me.Column1103.Width = 80
        '
        'Column1104
        '
        Me.Column1104.HeaderText = "Ｈｘ(m)"
        Me.Column1104.Name = "Column1104"
        Me.Column1104.Width = 80
        '
        'Column1105
        '
        Me.Column1105.HeaderText = "Ｓｘ(m)"
        Me.Column1105.Name = "Column1105"
        Me.Column1105.Width = 80
        '
        'Column1106
        '
        Me.Column1106.HeaderText = "Ｌｗ(m)"
        Me.Column1106.Name = "Column1106"
        Me.Column1106.Width = 80
        '
        'Column1107
        '
        Me.Column1107.HeaderText = "ｑo(m3/min)"
        Me.Column1107.Name = "Column1107"
        Me.Column1107.Width = 88
        '
        'TabPage1102
        '
        Me.TabPage1102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1102.Controls.Add(Me.Label1104)
        Me.TabPage1102.Controls.Add(Me.TextBox1104)
        Me.TabPage1102.Controls.Add(Me.Label1105)
        Me.TabPage1102.Controls.Add(Me.TextBox1105)
        Me.TabPage1102.Controls.Add(Me.Label1106)
        Me.TabPage1102.Controls.Add(Me.TextBox1106)
        Me.TabPage1102.Controls.Add(Me.DataGridView1102)
        Me.TabPage1102.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1102.Name = "TabPage1102"
        Me.TabPage1102.Size = New System.Drawing.Size(592, 494)
        Me.TabPage1102.TabIndex = 1
        Me.TabPage1102.Text = "非定常状態"
        '
        'Label1104
        '
        Me.Label1104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1104.Location = New System.Drawing.Point(16, 16)
        Me.Label1104.Name = "Label1104"
        Me.Label1104.Size = New System.Drawing.Size(216, 24)
        Me.Label1104.TabIndex = 10
        Me.Label1104.Text = "計画低下量　　　　S (m)"
        Me.Label1104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1104
        '
        Me.TextBox1104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1104.Location = New System.Drawing.Point(232, 16)
        Me.TextBox1104.Name = "TextBox1104"
        Me.TextBox1104.ReadOnly = True
        Me.TextBox1104.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1104.TabIndex = 0
        Me.TextBox1104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1105
        '
        Me.Label1105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1105.Location = New System.Drawing.Point(16, 44)
        Me.Label1105.Name = "Label1105"
        Me.Label1105.Size = New System.Drawing.Size(216, 24)
        Me.Label1105.TabIndex = 11
        Me.Label1105.Text = "フィルター長　　　FL(m)"
        Me.Label1105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1105
        '
        Me.TextBox1105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1105.Location = New System.Drawing.Point(232, 44)
        Me.TextBox1105.Name = "TextBox1105"
        Me.TextBox1105.ReadOnly = True
        Me.TextBox1105.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1105.TabIndex = 1
        Me.TextBox1105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1106
        '
        Me.Label1106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1106.Location = New System.Drawing.Point(16, 72)
        Me.Label1106.Name = "Label1106"
        Me.Label1106.Size = New System.Drawing.Size(216, 24)
        Me.Label1106.TabIndex = 12
        Me.Label1106.Text = "必要揚水量　　qb(m3/min)"
        Me.Label1106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1106
        '
        Me.TextBox1106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1106.Location = New System.Drawing.Point(232, 72)
        Me.TextBox1106.Name = "TextBox1106"
        Me.TextBox1106.ReadOnly = True
        Me.TextBox1106.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1106.TabIndex = 2
        Me.TextBox1106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataGridView1102
        '
        Me.DataGridView1102.AllowUserToAddRows = False
        Me.DataGridView1102.AllowUserToDeleteRows = False
        Me.DataGridView1102.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1108, Me.Column1109, Me.Column1110, Me.Column1111, Me.Column1112, Me.Column1113, Me.Column1114})
        Me.DataGridView1102.Location = New System.Drawing.Point(16, 104)
        Me.DataGridView1102.Name = "DataGridView1102"
        Me.DataGridView1102.ReadOnly = True
        Me.DataGridView1102.RowHeadersVisible = False
        Me.DataGridView1102.Size = New System.Drawing.Size(560, 376)
        Me.DataGridView1102.TabIndex = 3
        '
        'Column1108
        '
        Me.Column1108.HeaderText = "No"
        Me.Column1108.Name = "Column1108"
        Me.Column1108.Width = 40
        '
        'Column1109
        '
        Me.Column1109.HeaderText = "Ｘ座標(m)"
        Me.Column1109.Name = "Column1109"
        Me.Column1109.Width = 80
        '
        'Column1110
        '
        Me.Column1110.HeaderText = "Ｙ座標(m)"
        Me.Column1110.Name = "Column1110"
        Me.Column1110.Width = 80
        '
        'Column1111
        '
        Me.Column1111.HeaderText = "Ｈｘ(m)"
        Me.Column1111.Name = "Column1111"
        Me.Column1111.Width = 80
        '
        'Column1112
        '
        Me.Column1112.HeaderText = "Ｓｘ(m)"
        Me.Column1112.Name = "Column1112"
        Me.Column1112.Width = 80
        '
        'Column1113
        '
        Me.Column1113.HeaderText = "Ｌｗ(m)"
        Me.Column1113.Name = "Column1113"
        Me.Column1113.Width = 80
        '
        'Column1114
        '
        Me.Column1114.HeaderText = "ｑo(m3/min)"
        Me.Column1114.Name = "Column1114"
        Me.Column1114.Width = 88
        '
        'Button1101
        '
        Me.Button1101.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1101.Location = New System.Drawing.Point(624, 24)
        Me.Button1101.Name = "Button1101"
        Me.Button1101.Size = New System.Drawing.Size(80, 24)
        Me.Button1101.TabIndex = 1
        Me.Button1101.Text = "OK"
        '
        'Button1102
        '
        Me.Button1102.Location = New System.Drawing.Point(624, 56)
        Me.Button1102.Name = "Button1102"
        Me.Button1102.Size = New System.Drawing.Size(80, 24)
        Me.Button1102.TabIndex = 2
        Me.Button1102.Text = "キャンセル"
        '
        'Button1103
        '
        Me.Button1103.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1103.Location = New System.Drawing.Point(16, 8)
        Me.Button1103.Name = "Button1103"
        Me.Button1103.Size = New System.Drawing.Size(176, 32)
        Me.Button1103.TabIndex = 3
        Me.Button1103.Text = "計算処理"
        '
        'Form11
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(720, 580)
        Me.Controls.Add(Me.Button1103)
        Me.Controls.Add(Me.Button1102)
        Me.Controls.Add(Me.Button1101)
        Me.Controls.Add(Me.TabControl1101)
        Me.Name = "Form11"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ウエル外壁での地下水位低下量（群井）"
        Me.TabControl1101.ResumeLayout(False)
        Me.TabPage1101.ResumeLayout(False)
        Me.TabPage1102.ResumeLayout(False)
        CType(Me.DataGridView1101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1102, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
