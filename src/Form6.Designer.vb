<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Label601 = New System.Windows.Forms.Label
        Me.Label602 = New System.Windows.Forms.Label
        Me.Label603 = New System.Windows.Forms.Label
        Me.Label604 = New System.Windows.Forms.Label
        Me.TextBox601 = New System.Windows.Forms.TextBox
        Me.TextBox602 = New System.Windows.Forms.TextBox
        Me.TextBox603 = New System.Windows.Forms.TextBox
        Me.TextBox604 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.TextBox605 = New System.Windows.Forms.TextBox
        Me.Label605 = New System.Windows.Forms.Label
        Me.PictureBox601 = New System.Windows.Forms.PictureBox
        Me.Button601 = New System.Windows.Forms.Button
        Me.Button602 = New System.Windows.Forms.Button
        Me.DataSet1 = New System.Data.DataSet
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label601
        '
        Me.Label601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label601.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label601.Location = New System.Drawing.Point(24, 8)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(160, 24)
        Me.Label601.TabIndex = 7
        Me.Label601.Text = "影響範囲の決定方法"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label602
        '
        Me.Label602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label602.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label602.Location = New System.Drawing.Point(24, 32)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(160, 24)
        Me.Label602.TabIndex = 8
        Me.Label602.Text = "影響範囲　：　R (m)"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label603
        '
        Me.Label603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label603.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label603.Location = New System.Drawing.Point(24, 56)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(160, 24)
        Me.Label603.TabIndex = 9
        Me.Label603.Text = "ディープウエル設置位置"
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label604
        '
        Me.Label604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label604.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label604.Location = New System.Drawing.Point(24, 80)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(160, 24)
        Me.Label604.TabIndex = 10
        Me.Label604.Text = "設置半径  ：  ro(m)"
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label604.Visible = False
        '
        'TextBox601
        '
        Me.TextBox601.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox601.Location = New System.Drawing.Point(184, 8)
        Me.TextBox601.Multiline = True
        Me.TextBox601.Name = "TextBox601"
        Me.TextBox601.ReadOnly = True
        Me.TextBox601.Size = New System.Drawing.Size(320, 24)
        Me.TextBox601.TabIndex = 0
        '
        'TextBox602
        '
        Me.TextBox602.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox602.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox602.Location = New System.Drawing.Point(184, 32)
        Me.TextBox602.Multiline = True
        Me.TextBox602.Name = "TextBox602"
        Me.TextBox602.Size = New System.Drawing.Size(88, 24)
        Me.TextBox602.TabIndex = 1
        Me.TextBox602.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox603
        '
        Me.TextBox603.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox603.Location = New System.Drawing.Point(184, 56)
        Me.TextBox603.Multiline = True
        Me.TextBox603.Name = "TextBox603"
        Me.TextBox603.ReadOnly = True
        Me.TextBox603.Size = New System.Drawing.Size(305, 24)
        Me.TextBox603.TabIndex = 2
        '
        'TextBox604
        '
        Me.TextBox604.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox604.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox604.Location = New System.Drawing.Point(184, 80)
        Me.TextBox604.Multiline = True
        Me.TextBox604.Name = "TextBox604"
        Me.TextBox604.Size = New System.Drawing.Size(88, 24)
        Me.TextBox604.TabIndex = 3
        Me.TextBox604.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox604.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.DataGrid1)
        Me.GroupBox1.Controls.Add(Me.TextBox605)
        Me.GroupBox1.Controls.Add(Me.Label605)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 413)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ディープウエル位置の入力"
        '
        'DataGrid1
        '
        Me.DataGrid1.AllowSorting = False
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.DataSource = Me.DataTable1
        Me.DataGrid1.HeaderFont = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(8, 56)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.Size = New System.Drawing.Size(256, 344)
        Me.DataGrid1.TabIndex = 46
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "番号"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "X座標"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "Y座標"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AllowSorting = False
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "Table1"
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = """##0"""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = "番号"
        Me.DataGridTextBoxColumn1.MappingName = "番号"
        Me.DataGridTextBoxColumn1.NullText = ""
        Me.DataGridTextBoxColumn1.Width = 50
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "X座標"
        Me.DataGridTextBoxColumn2.MappingName = "X座標"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.Width = 75
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = """##0.000"""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = "Y座標"
        Me.DataGridTextBoxColumn3.MappingName = "Y座標"
        Me.DataGridTextBoxColumn3.NullText = ""
        Me.DataGridTextBoxColumn3.Width = 75
        '
        'TextBox605
        '
        Me.TextBox605.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox605.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox605.Location = New System.Drawing.Point(152, 24)
        Me.TextBox605.Multiline = True
        Me.TextBox605.Name = "TextBox605"
        Me.TextBox605.Size = New System.Drawing.Size(88, 24)
        Me.TextBox605.TabIndex = 0
        Me.TextBox605.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label605
        '
        Me.Label605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label605.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label605.Location = New System.Drawing.Point(16, 24)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(136, 24)
        Me.Label605.TabIndex = 0
        Me.Label605.Text = "本数　ND≦40"
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox601
        '
        Me.PictureBox601.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox601.Name = "PictureBox601"
        Me.PictureBox601.Size = New System.Drawing.Size(350, 343)
        Me.PictureBox601.TabIndex = 45
        Me.PictureBox601.TabStop = False
        '
        'Button601
        '
        Me.Button601.BackColor = System.Drawing.SystemColors.Control
        Me.Button601.Location = New System.Drawing.Point(518, 8)
        Me.Button601.Name = "Button601"
        Me.Button601.Size = New System.Drawing.Size(88, 23)
        Me.Button601.TabIndex = 5
        Me.Button601.Text = "OK"
        Me.Button601.UseVisualStyleBackColor = False
        '
        'Button602
        '
        Me.Button602.BackColor = System.Drawing.SystemColors.Control
        Me.Button602.Location = New System.Drawing.Point(518, 40)
        Me.Button602.Name = "Button602"
        Me.Button602.Size = New System.Drawing.Size(88, 23)
        Me.Button602.TabIndex = 6
        Me.Button602.Text = "キャンセル"
        Me.Button602.UseVisualStyleBackColor = False
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Locale = New System.Globalization.CultureInfo("ja-JP")
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(292, 112)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(104, 22)
        Me.TextBox1.TabIndex = 62
        Me.TextBox1.Text = "座標図ズーム"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"自動", "500%", "400%", "300%", "250%", "200%", "150%", "125%", "1000%"})
        Me.ComboBox6.Location = New System.Drawing.Point(397, 112)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox6.TabIndex = 61
        Me.ComboBox6.Text = "自動"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox601)
        Me.Panel1.Location = New System.Drawing.Point(292, 174)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 351)
        Me.Panel1.TabIndex = 60
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(292, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(358, 32)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "*座標は、第Ⅰ象限に＋値で時計回り入力"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(665, 538)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button602)
        Me.Controls.Add(Me.Button601)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox604)
        Me.Controls.Add(Me.TextBox603)
        Me.Controls.Add(Me.TextBox602)
        Me.Controls.Add(Me.TextBox601)
        Me.Controls.Add(Me.Label604)
        Me.Controls.Add(Me.Label603)
        Me.Controls.Add(Me.Label602)
        Me.Controls.Add(Me.Label601)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "影響範囲・ディープウエル設置位置"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents Label602 As System.Windows.Forms.Label
    Friend WithEvents Label603 As System.Windows.Forms.Label
    Friend WithEvents Label604 As System.Windows.Forms.Label
    Friend WithEvents TextBox601 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox602 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox603 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox604 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox601 As PictureBox
    Friend WithEvents TextBox605 As System.Windows.Forms.TextBox
    Friend WithEvents Label605 As System.Windows.Forms.Label
    Friend WithEvents Button601 As System.Windows.Forms.Button
    Friend WithEvents Button602 As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
End Class
