<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents Button702 As System.Windows.Forms.Button
    Friend WithEvents Button701 As System.Windows.Forms.Button
    Friend WithEvents GroupBox701 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox701 As System.Windows.Forms.PictureBox
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents TextBox703 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox702 As System.Windows.Forms.TextBox
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents Radio3 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form18))
        Me.Button702 = New System.Windows.Forms.Button
        Me.Button701 = New System.Windows.Forms.Button
        Me.GroupBox701 = New System.Windows.Forms.GroupBox
        Me.Label704 = New System.Windows.Forms.Label
        Me.Label703 = New System.Windows.Forms.Label
        Me.Label702 = New System.Windows.Forms.Label
        Me.Label705 = New System.Windows.Forms.Label
        Me.TextBox703 = New System.Windows.Forms.TextBox
        Me.TextBox702 = New System.Windows.Forms.TextBox
        Me.Label319 = New System.Windows.Forms.Label
        Me.PictureBox701 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Radio2 = New System.Windows.Forms.RadioButton
        Me.Radio3 = New System.Windows.Forms.RadioButton
        Me.Radio1 = New System.Windows.Forms.RadioButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox701.SuspendLayout()
        CType(Me.PictureBox701, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button702
        '
        Me.Button702.BackColor = System.Drawing.SystemColors.Control
        Me.Button702.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button702.Location = New System.Drawing.Point(408, 56)
        Me.Button702.Name = "Button702"
        Me.Button702.Size = New System.Drawing.Size(88, 23)
        Me.Button702.TabIndex = 2
        Me.Button702.Text = "キャンセル"
        Me.Button702.UseVisualStyleBackColor = False
        '
        'Button701
        '
        Me.Button701.BackColor = System.Drawing.SystemColors.Control
        Me.Button701.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button701.Location = New System.Drawing.Point(408, 24)
        Me.Button701.Name = "Button701"
        Me.Button701.Size = New System.Drawing.Size(88, 23)
        Me.Button701.TabIndex = 1
        Me.Button701.Text = "OK"
        Me.Button701.UseVisualStyleBackColor = False
        '
        'GroupBox701
        '
        Me.GroupBox701.Controls.Add(Me.Label704)
        Me.GroupBox701.Controls.Add(Me.Label703)
        Me.GroupBox701.Controls.Add(Me.Label702)
        Me.GroupBox701.Controls.Add(Me.Label705)
        Me.GroupBox701.Controls.Add(Me.TextBox703)
        Me.GroupBox701.Controls.Add(Me.TextBox702)
        Me.GroupBox701.Controls.Add(Me.Label319)
        Me.GroupBox701.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox701.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox701.Name = "GroupBox701"
        Me.GroupBox701.Size = New System.Drawing.Size(504, 86)
        Me.GroupBox701.TabIndex = 0
        Me.GroupBox701.TabStop = False
        Me.GroupBox701.Text = "計画位置の入力"
        '
        'Label704
        '
        Me.Label704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label704.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label704.Location = New System.Drawing.Point(184, 24)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(88, 24)
        Me.Label704.TabIndex = 44
        Me.Label704.Text = "Y座標（ｍ）"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label703
        '
        Me.Label703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label703.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label703.Location = New System.Drawing.Point(96, 24)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(88, 24)
        Me.Label703.TabIndex = 43
        Me.Label703.Text = "X座標（ｍ）"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label702
        '
        Me.Label702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label702.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label702.Location = New System.Drawing.Point(16, 24)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(80, 24)
        Me.Label702.TabIndex = 42
        Me.Label702.Text = "計画位置"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label705
        '
        Me.Label705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label705.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label705.Location = New System.Drawing.Point(16, 48)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(80, 24)
        Me.Label705.TabIndex = 30
        Me.Label705.Text = "座標値"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox703
        '
        Me.TextBox703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox703.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox703.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox703.Location = New System.Drawing.Point(184, 48)
        Me.TextBox703.Multiline = True
        Me.TextBox703.Name = "TextBox703"
        Me.TextBox703.Size = New System.Drawing.Size(88, 24)
        Me.TextBox703.TabIndex = 2
        Me.TextBox703.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox702
        '
        Me.TextBox702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox702.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox702.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox702.Location = New System.Drawing.Point(96, 48)
        Me.TextBox702.Multiline = True
        Me.TextBox702.Name = "TextBox702"
        Me.TextBox702.Size = New System.Drawing.Size(88, 24)
        Me.TextBox702.TabIndex = 1
        Me.TextBox702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.SystemColors.Control
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label319.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Red
        Me.Label319.Location = New System.Drawing.Point(288, 24)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(200, 48)
        Me.Label319.TabIndex = 47
        Me.Label319.Text = "*座標は、第Ⅰ象限に＋値で入力"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox701
        '
        Me.PictureBox701.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox701.Name = "PictureBox701"
        Me.PictureBox701.Size = New System.Drawing.Size(476, 371)
        Me.PictureBox701.TabIndex = 45
        Me.PictureBox701.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Radio2)
        Me.GroupBox1.Controls.Add(Me.Radio3)
        Me.GroupBox1.Controls.Add(Me.Radio1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(376, 128)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "計画位置の選定方法の選択"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(216, 88)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "選択の確定"
        '
        'Radio2
        '
        Me.Radio2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Radio2.Location = New System.Drawing.Point(16, 52)
        Me.Radio2.Name = "Radio2"
        Me.Radio2.Size = New System.Drawing.Size(256, 24)
        Me.Radio2.TabIndex = 2
        Me.Radio2.Text = "自動計算（掘削平面形状の図心位置）"
        '
        'Radio3
        '
        Me.Radio3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Radio3.Location = New System.Drawing.Point(16, 88)
        Me.Radio3.Name = "Radio3"
        Me.Radio3.Size = New System.Drawing.Size(160, 24)
        Me.Radio3.TabIndex = 1
        Me.Radio3.Text = "計画位置の入力"
        '
        'Radio1
        '
        Me.Radio1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Radio1.Location = New System.Drawing.Point(16, 24)
        Me.Radio1.Name = "Radio1"
        Me.Radio1.Size = New System.Drawing.Size(352, 24)
        Me.Radio1.TabIndex = 0
        Me.Radio1.Text = "自動計算（ディープウエル配置平面形状の図心位置）"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 261)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(104, 22)
        Me.TextBox1.TabIndex = 69
        Me.TextBox1.Text = "座標図ズーム"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"自動", "500%", "400%", "300%", "250%", "200%", "150%", "125%", "1000%"})
        Me.ComboBox6.Location = New System.Drawing.Point(116, 261)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox6.TabIndex = 68
        Me.ComboBox6.Text = "自動"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox701)
        Me.Panel1.Location = New System.Drawing.Point(12, 289)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 379)
        Me.Panel1.TabIndex = 67
        '
        'Form18
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(521, 684)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox701)
        Me.Controls.Add(Me.Button702)
        Me.Controls.Add(Me.Button701)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "計画地下水位の計画位置"
        Me.GroupBox701.ResumeLayout(False)
        Me.GroupBox701.PerformLayout()
        CType(Me.PictureBox701, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
