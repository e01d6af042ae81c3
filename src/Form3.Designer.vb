<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.GroupBox301 = New System.Windows.Forms.GroupBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.TextBox327 = New System.Windows.Forms.TextBox
        Me.TextBox326 = New System.Windows.Forms.TextBox
        Me.TextBox325 = New System.Windows.Forms.TextBox
        Me.TextBox324 = New System.Windows.Forms.TextBox
        Me.TextBox323 = New System.Windows.Forms.TextBox
        Me.TextBox322 = New System.Windows.Forms.TextBox
        Me.TextBox321 = New System.Windows.Forms.TextBox
        Me.TextBox320 = New System.Windows.Forms.TextBox
        Me.TextBox319 = New System.Windows.Forms.TextBox
        Me.TextBox318 = New System.Windows.Forms.TextBox
        Me.TextBox317 = New System.Windows.Forms.TextBox
        Me.TextBox316 = New System.Windows.Forms.TextBox
        Me.TextBox315 = New System.Windows.Forms.TextBox
        Me.TextBox314 = New System.Windows.Forms.TextBox
        Me.TextBox313 = New System.Windows.Forms.TextBox
        Me.TextBox312 = New System.Windows.Forms.TextBox
        Me.TextBox311 = New System.Windows.Forms.TextBox
        Me.TextBox310 = New System.Windows.Forms.TextBox
        Me.TextBox309 = New System.Windows.Forms.TextBox
        Me.TextBox308 = New System.Windows.Forms.TextBox
        Me.TextBox307 = New System.Windows.Forms.TextBox
        Me.TextBox306 = New System.Windows.Forms.TextBox
        Me.TextBox305 = New System.Windows.Forms.TextBox
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.TextBox303 = New System.Windows.Forms.TextBox
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.PictureBox301 = New System.Windows.Forms.PictureBox
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.Button301 = New System.Windows.Forms.Button
        Me.Button302 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.GroupBox301.SuspendLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label301
        '
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(32, 16)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(169, 24)
        Me.Label301.TabIndex = 5
        Me.Label301.Text = "仮想井戸半径の設定方法"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(32, 56)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(169, 24)
        Me.Label302.TabIndex = 6
        Me.Label302.Text = "仮想井戸半径：ro(m)"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox301
        '
        Me.GroupBox301.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox301.Controls.Add(Me.Label306)
        Me.GroupBox301.Controls.Add(Me.Label305)
        Me.GroupBox301.Controls.Add(Me.Label304)
        Me.GroupBox301.Controls.Add(Me.Label318)
        Me.GroupBox301.Controls.Add(Me.Label317)
        Me.GroupBox301.Controls.Add(Me.Label316)
        Me.GroupBox301.Controls.Add(Me.Label315)
        Me.GroupBox301.Controls.Add(Me.Label314)
        Me.GroupBox301.Controls.Add(Me.Label313)
        Me.GroupBox301.Controls.Add(Me.Label312)
        Me.GroupBox301.Controls.Add(Me.Label311)
        Me.GroupBox301.Controls.Add(Me.Label310)
        Me.GroupBox301.Controls.Add(Me.Label309)
        Me.GroupBox301.Controls.Add(Me.Label308)
        Me.GroupBox301.Controls.Add(Me.Label307)
        Me.GroupBox301.Controls.Add(Me.TextBox327)
        Me.GroupBox301.Controls.Add(Me.TextBox326)
        Me.GroupBox301.Controls.Add(Me.TextBox325)
        Me.GroupBox301.Controls.Add(Me.TextBox324)
        Me.GroupBox301.Controls.Add(Me.TextBox323)
        Me.GroupBox301.Controls.Add(Me.TextBox322)
        Me.GroupBox301.Controls.Add(Me.TextBox321)
        Me.GroupBox301.Controls.Add(Me.TextBox320)
        Me.GroupBox301.Controls.Add(Me.TextBox319)
        Me.GroupBox301.Controls.Add(Me.TextBox318)
        Me.GroupBox301.Controls.Add(Me.TextBox317)
        Me.GroupBox301.Controls.Add(Me.TextBox316)
        Me.GroupBox301.Controls.Add(Me.TextBox315)
        Me.GroupBox301.Controls.Add(Me.TextBox314)
        Me.GroupBox301.Controls.Add(Me.TextBox313)
        Me.GroupBox301.Controls.Add(Me.TextBox312)
        Me.GroupBox301.Controls.Add(Me.TextBox311)
        Me.GroupBox301.Controls.Add(Me.TextBox310)
        Me.GroupBox301.Controls.Add(Me.TextBox309)
        Me.GroupBox301.Controls.Add(Me.TextBox308)
        Me.GroupBox301.Controls.Add(Me.TextBox307)
        Me.GroupBox301.Controls.Add(Me.TextBox306)
        Me.GroupBox301.Controls.Add(Me.TextBox305)
        Me.GroupBox301.Controls.Add(Me.TextBox304)
        Me.GroupBox301.Controls.Add(Me.TextBox303)
        Me.GroupBox301.Controls.Add(Me.Label303)
        Me.GroupBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox301.Location = New System.Drawing.Point(16, 88)
        Me.GroupBox301.Name = "GroupBox301"
        Me.GroupBox301.Size = New System.Drawing.Size(259, 376)
        Me.GroupBox301.TabIndex = 0
        Me.GroupBox301.TabStop = False
        Me.GroupBox301.Text = "任意形状範囲の入力"
        '
        'Label306
        '
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label306.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.Location = New System.Drawing.Point(152, 56)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(88, 24)
        Me.Label306.TabIndex = 44
        Me.Label306.Text = "Y座標（ｍ）"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label305
        '
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label305.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label305.Location = New System.Drawing.Point(64, 56)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(88, 24)
        Me.Label305.TabIndex = 43
        Me.Label305.Text = "X座標（ｍ）"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label304
        '
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(16, 56)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(48, 24)
        Me.Label304.TabIndex = 42
        Me.Label304.Text = "番号"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label318
        '
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label318.Location = New System.Drawing.Point(16, 344)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(48, 24)
        Me.Label318.TabIndex = 41
        Me.Label318.Text = "12"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label317.Location = New System.Drawing.Point(16, 320)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(48, 24)
        Me.Label317.TabIndex = 40
        Me.Label317.Text = "11"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label316
        '
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label316.Location = New System.Drawing.Point(16, 296)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(48, 24)
        Me.Label316.TabIndex = 39
        Me.Label316.Text = "10"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label315
        '
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.Location = New System.Drawing.Point(16, 272)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(48, 24)
        Me.Label315.TabIndex = 38
        Me.Label315.Text = "9"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label314
        '
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label314.Location = New System.Drawing.Point(16, 248)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(48, 24)
        Me.Label314.TabIndex = 37
        Me.Label314.Text = "8"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label313
        '
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label313.Location = New System.Drawing.Point(16, 224)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(48, 24)
        Me.Label313.TabIndex = 36
        Me.Label313.Text = "7"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label312
        '
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label312.Location = New System.Drawing.Point(16, 200)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(48, 24)
        Me.Label312.TabIndex = 35
        Me.Label312.Text = "6"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label311
        '
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label311.Location = New System.Drawing.Point(16, 176)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(48, 24)
        Me.Label311.TabIndex = 34
        Me.Label311.Text = "5"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label310.Location = New System.Drawing.Point(16, 152)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(48, 24)
        Me.Label310.TabIndex = 33
        Me.Label310.Text = "4"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label309
        '
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.Location = New System.Drawing.Point(16, 128)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(48, 24)
        Me.Label309.TabIndex = 32
        Me.Label309.Text = "3"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label308
        '
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.Location = New System.Drawing.Point(16, 104)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(48, 24)
        Me.Label308.TabIndex = 31
        Me.Label308.Text = "2"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label307
        '
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label307.Location = New System.Drawing.Point(16, 80)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(48, 24)
        Me.Label307.TabIndex = 30
        Me.Label307.Text = "1"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox327
        '
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox327.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox327.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox327.Location = New System.Drawing.Point(152, 344)
        Me.TextBox327.Multiline = True
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(88, 24)
        Me.TextBox327.TabIndex = 29
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox326
        '
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox326.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox326.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox326.Location = New System.Drawing.Point(64, 344)
        Me.TextBox326.Multiline = True
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(88, 24)
        Me.TextBox326.TabIndex = 28
        Me.TextBox326.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox325
        '
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox325.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox325.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox325.Location = New System.Drawing.Point(152, 320)
        Me.TextBox325.Multiline = True
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(88, 24)
        Me.TextBox325.TabIndex = 27
        Me.TextBox325.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox324
        '
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox324.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox324.Location = New System.Drawing.Point(64, 320)
        Me.TextBox324.Multiline = True
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(88, 24)
        Me.TextBox324.TabIndex = 26
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox323
        '
        Me.TextBox323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox323.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox323.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox323.Location = New System.Drawing.Point(152, 296)
        Me.TextBox323.Multiline = True
        Me.TextBox323.Name = "TextBox323"
        Me.TextBox323.Size = New System.Drawing.Size(88, 24)
        Me.TextBox323.TabIndex = 25
        Me.TextBox323.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox322
        '
        Me.TextBox322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox322.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox322.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox322.Location = New System.Drawing.Point(64, 296)
        Me.TextBox322.Multiline = True
        Me.TextBox322.Name = "TextBox322"
        Me.TextBox322.Size = New System.Drawing.Size(88, 24)
        Me.TextBox322.TabIndex = 24
        Me.TextBox322.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox321
        '
        Me.TextBox321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox321.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox321.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox321.Location = New System.Drawing.Point(152, 272)
        Me.TextBox321.Multiline = True
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New System.Drawing.Size(88, 24)
        Me.TextBox321.TabIndex = 23
        Me.TextBox321.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox320
        '
        Me.TextBox320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox320.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox320.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox320.Location = New System.Drawing.Point(64, 272)
        Me.TextBox320.Multiline = True
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New System.Drawing.Size(88, 24)
        Me.TextBox320.TabIndex = 22
        Me.TextBox320.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox319
        '
        Me.TextBox319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox319.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox319.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox319.Location = New System.Drawing.Point(152, 248)
        Me.TextBox319.Multiline = True
        Me.TextBox319.Name = "TextBox319"
        Me.TextBox319.Size = New System.Drawing.Size(88, 24)
        Me.TextBox319.TabIndex = 21
        Me.TextBox319.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox318
        '
        Me.TextBox318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox318.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox318.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox318.Location = New System.Drawing.Point(64, 248)
        Me.TextBox318.Multiline = True
        Me.TextBox318.Name = "TextBox318"
        Me.TextBox318.Size = New System.Drawing.Size(88, 24)
        Me.TextBox318.TabIndex = 20
        Me.TextBox318.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox317
        '
        Me.TextBox317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox317.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox317.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox317.Location = New System.Drawing.Point(152, 224)
        Me.TextBox317.Multiline = True
        Me.TextBox317.Name = "TextBox317"
        Me.TextBox317.Size = New System.Drawing.Size(88, 24)
        Me.TextBox317.TabIndex = 19
        Me.TextBox317.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox316
        '
        Me.TextBox316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox316.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox316.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox316.Location = New System.Drawing.Point(64, 224)
        Me.TextBox316.Multiline = True
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New System.Drawing.Size(88, 24)
        Me.TextBox316.TabIndex = 18
        Me.TextBox316.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox315
        '
        Me.TextBox315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox315.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox315.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox315.Location = New System.Drawing.Point(152, 200)
        Me.TextBox315.Multiline = True
        Me.TextBox315.Name = "TextBox315"
        Me.TextBox315.Size = New System.Drawing.Size(88, 24)
        Me.TextBox315.TabIndex = 17
        Me.TextBox315.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox314
        '
        Me.TextBox314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox314.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox314.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox314.Location = New System.Drawing.Point(64, 200)
        Me.TextBox314.Multiline = True
        Me.TextBox314.Name = "TextBox314"
        Me.TextBox314.Size = New System.Drawing.Size(88, 24)
        Me.TextBox314.TabIndex = 16
        Me.TextBox314.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox313
        '
        Me.TextBox313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox313.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox313.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox313.Location = New System.Drawing.Point(152, 176)
        Me.TextBox313.Multiline = True
        Me.TextBox313.Name = "TextBox313"
        Me.TextBox313.Size = New System.Drawing.Size(88, 24)
        Me.TextBox313.TabIndex = 15
        Me.TextBox313.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox312
        '
        Me.TextBox312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox312.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox312.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox312.Location = New System.Drawing.Point(64, 176)
        Me.TextBox312.Multiline = True
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New System.Drawing.Size(88, 24)
        Me.TextBox312.TabIndex = 14
        Me.TextBox312.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox311
        '
        Me.TextBox311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox311.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox311.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox311.Location = New System.Drawing.Point(152, 152)
        Me.TextBox311.Multiline = True
        Me.TextBox311.Name = "TextBox311"
        Me.TextBox311.Size = New System.Drawing.Size(88, 24)
        Me.TextBox311.TabIndex = 13
        Me.TextBox311.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox310
        '
        Me.TextBox310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox310.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox310.Location = New System.Drawing.Point(64, 152)
        Me.TextBox310.Multiline = True
        Me.TextBox310.Name = "TextBox310"
        Me.TextBox310.Size = New System.Drawing.Size(88, 24)
        Me.TextBox310.TabIndex = 12
        Me.TextBox310.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox309
        '
        Me.TextBox309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox309.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox309.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox309.Location = New System.Drawing.Point(152, 128)
        Me.TextBox309.Multiline = True
        Me.TextBox309.Name = "TextBox309"
        Me.TextBox309.Size = New System.Drawing.Size(88, 24)
        Me.TextBox309.TabIndex = 11
        Me.TextBox309.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox308
        '
        Me.TextBox308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox308.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox308.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox308.Location = New System.Drawing.Point(64, 128)
        Me.TextBox308.Multiline = True
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New System.Drawing.Size(88, 24)
        Me.TextBox308.TabIndex = 10
        Me.TextBox308.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox307
        '
        Me.TextBox307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox307.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox307.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox307.Location = New System.Drawing.Point(152, 104)
        Me.TextBox307.Multiline = True
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New System.Drawing.Size(88, 24)
        Me.TextBox307.TabIndex = 9
        Me.TextBox307.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox306
        '
        Me.TextBox306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox306.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox306.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox306.Location = New System.Drawing.Point(64, 104)
        Me.TextBox306.Multiline = True
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(88, 24)
        Me.TextBox306.TabIndex = 8
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox305
        '
        Me.TextBox305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox305.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox305.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox305.Location = New System.Drawing.Point(152, 80)
        Me.TextBox305.Multiline = True
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(88, 24)
        Me.TextBox305.TabIndex = 7
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox304
        '
        Me.TextBox304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox304.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox304.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox304.Location = New System.Drawing.Point(64, 80)
        Me.TextBox304.Multiline = True
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(88, 24)
        Me.TextBox304.TabIndex = 6
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox303
        '
        Me.TextBox303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox303.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox303.Location = New System.Drawing.Point(152, 24)
        Me.TextBox303.MaxLength = 2
        Me.TextBox303.Multiline = True
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(88, 24)
        Me.TextBox303.TabIndex = 5
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label303
        '
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label303.Location = New System.Drawing.Point(16, 24)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(136, 24)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "変化点数　NP≦12"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.SystemColors.Control
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label319.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Red
        Me.Label319.Location = New System.Drawing.Point(296, 131)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(358, 32)
        Me.Label319.TabIndex = 46
        Me.Label319.Text = "*座標は、第Ⅰ象限に＋値で時計回り入力"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox301
        '
        Me.PictureBox301.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(353, 346)
        Me.PictureBox301.TabIndex = 45
        Me.PictureBox301.TabStop = False
        '
        'TextBox301
        '
        Me.TextBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox301.Location = New System.Drawing.Point(201, 16)
        Me.TextBox301.Multiline = True
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.ReadOnly = True
        Me.TextBox301.Size = New System.Drawing.Size(297, 24)
        Me.TextBox301.TabIndex = 4
        '
        'TextBox302
        '
        Me.TextBox302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox302.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox302.Location = New System.Drawing.Point(201, 56)
        Me.TextBox302.Multiline = True
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(112, 24)
        Me.TextBox302.TabIndex = 3
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button301
        '
        Me.Button301.BackColor = System.Drawing.SystemColors.Control
        Me.Button301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button301.Location = New System.Drawing.Point(512, 16)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(80, 23)
        Me.Button301.TabIndex = 1
        Me.Button301.Text = "OK"
        Me.Button301.UseVisualStyleBackColor = False
        '
        'Button302
        '
        Me.Button302.BackColor = System.Drawing.SystemColors.Control
        Me.Button302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button302.Location = New System.Drawing.Point(512, 48)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(80, 23)
        Me.Button302.TabIndex = 2
        Me.Button302.Text = "キャンセル"
        Me.Button302.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox301)
        Me.Panel1.Location = New System.Drawing.Point(296, 168)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 351)
        Me.Panel1.TabIndex = 47
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(296, 99)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(104, 22)
        Me.TextBox1.TabIndex = 58
        Me.TextBox1.Text = "座標図ズーム"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"自動", "500%", "400%", "300%", "250%", "200%", "150%", "125%", "1000%"})
        Me.ComboBox6.Location = New System.Drawing.Point(401, 99)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox6.TabIndex = 57
        Me.ComboBox6.Text = "自動"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(671, 551)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.Button302)
        Me.Controls.Add(Me.Button301)
        Me.Controls.Add(Me.TextBox301)
        Me.Controls.Add(Me.GroupBox301)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.Label301)
        Me.Controls.Add(Me.TextBox302)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "仮想井戸半径・形状範囲"
        Me.GroupBox301.ResumeLayout(False)
        Me.GroupBox301.PerformLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents GroupBox301 As System.Windows.Forms.GroupBox
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents Button301 As System.Windows.Forms.Button
    Friend WithEvents Button302 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
End Class
