<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.GroupBox502 = New System.Windows.Forms.GroupBox()
        Me.Radio502 = New System.Windows.Forms.RadioButton()
        Me.Radio501 = New System.Windows.Forms.RadioButton()
        Me.TextBox507 = New System.Windows.Forms.TextBox()
        Me.TextBox501 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label504 = New System.Windows.Forms.Label()
        Me.Label505 = New System.Windows.Forms.Label()
        Me.Label507 = New System.Windows.Forms.Label()
        Me.TextBox512 = New System.Windows.Forms.TextBox()
        Me.TextBox504 = New System.Windows.Forms.TextBox()
        Me.Label501 = New System.Windows.Forms.Label()
        Me.TextBox503 = New System.Windows.Forms.TextBox()
        Me.Label506 = New System.Windows.Forms.Label()
        Me.TextBox505 = New System.Windows.Forms.TextBox()
        Me.Label502 = New System.Windows.Forms.Label()
        Me.TextBox506 = New System.Windows.Forms.TextBox()
        Me.TextBox502 = New System.Windows.Forms.TextBox()
        Me.Label503 = New System.Windows.Forms.Label()
        Me.Button501 = New System.Windows.Forms.Button()
        Me.Button502 = New System.Windows.Forms.Button()
        Me.TextBox509 = New System.Windows.Forms.TextBox()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.TextBox510 = New System.Windows.Forms.TextBox()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.TextBox511 = New System.Windows.Forms.TextBox()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.TextBox508 = New System.Windows.Forms.TextBox()
        Me.GroupBox501 = New System.Windows.Forms.GroupBox()
        Me.Label514 = New System.Windows.Forms.Label()
        Me.Label515 = New System.Windows.Forms.Label()
        Me.PictureBox501 = New System.Windows.Forms.PictureBox()
        Me.GroupBox503 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox502.SuspendLayout()
        Me.GroupBox501.SuspendLayout()
        CType(Me.PictureBox501, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox503.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox502
        '
        Me.GroupBox502.Controls.Add(Me.Radio502)
        Me.GroupBox502.Controls.Add(Me.Radio501)
        Me.GroupBox502.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox502.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox502.Name = "GroupBox502"
        Me.GroupBox502.Size = New System.Drawing.Size(120, 64)
        Me.GroupBox502.TabIndex = 29
        Me.GroupBox502.TabStop = False
        Me.GroupBox502.Text = "地下水状態"
        '
        'Radio502
        '
        Me.Radio502.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Radio502.Location = New System.Drawing.Point(16, 40)
        Me.Radio502.Name = "Radio502"
        Me.Radio502.Size = New System.Drawing.Size(96, 16)
        Me.Radio502.TabIndex = 1
        Me.Radio502.Text = "不圧地下水"
        '
        'Radio501
        '
        Me.Radio501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Radio501.Location = New System.Drawing.Point(16, 16)
        Me.Radio501.Name = "Radio501"
        Me.Radio501.Size = New System.Drawing.Size(96, 16)
        Me.Radio501.TabIndex = 0
        Me.Radio501.Text = "被圧地下水"
        '
        'TextBox507
        '
        Me.TextBox507.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox507.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox507.Location = New System.Drawing.Point(304, 248)
        Me.TextBox507.Multiline = True
        Me.TextBox507.Name = "TextBox507"
        Me.TextBox507.Size = New System.Drawing.Size(88, 24)
        Me.TextBox507.TabIndex = 7
        Me.TextBox507.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox501
        '
        Me.TextBox501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox501.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox501.Location = New System.Drawing.Point(304, 80)
        Me.TextBox501.Multiline = True
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New System.Drawing.Size(88, 24)
        Me.TextBox501.TabIndex = 0
        Me.TextBox501.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 24)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "帯水層の厚さ　 　　     　　　　　　　B (m)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label504
        '
        Me.Label504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label504.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label504.Location = New System.Drawing.Point(8, 176)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(296, 24)
        Me.Label504.TabIndex = 18
        Me.Label504.Text = "井戸の半径　　　　　　　　　 　   　  Ro(m)"
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label505
        '
        Me.Label505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label505.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label505.Location = New System.Drawing.Point(8, 200)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(296, 24)
        Me.Label505.TabIndex = 19
        Me.Label505.Text = "ディープウェル内水位降下量　　　　　  SW(m)"
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label507
        '
        Me.Label507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label507.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label507.Location = New System.Drawing.Point(8, 248)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(296, 24)
        Me.Label507.TabIndex = 21
        Me.Label507.Text = "井戸効率                             　ξ"
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox512
        '
        Me.TextBox512.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox512.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox512.Location = New System.Drawing.Point(304, 128)
        Me.TextBox512.Multiline = True
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.ReadOnly = True
        Me.TextBox512.Size = New System.Drawing.Size(88, 24)
        Me.TextBox512.TabIndex = 2
        Me.TextBox512.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox504
        '
        Me.TextBox504.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox504.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox504.Location = New System.Drawing.Point(304, 176)
        Me.TextBox504.Multiline = True
        Me.TextBox504.Name = "TextBox504"
        Me.TextBox504.Size = New System.Drawing.Size(88, 24)
        Me.TextBox504.TabIndex = 4
        Me.TextBox504.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label501
        '
        Me.Label501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label501.Location = New System.Drawing.Point(8, 80)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(296, 24)
        Me.Label501.TabIndex = 14
        Me.Label501.Text = "地表面から初期水位までの深さ　　      GL(m)"
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox503
        '
        Me.TextBox503.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox503.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox503.Location = New System.Drawing.Point(304, 152)
        Me.TextBox503.Multiline = True
        Me.TextBox503.Name = "TextBox503"
        Me.TextBox503.Size = New System.Drawing.Size(88, 24)
        Me.TextBox503.TabIndex = 3
        Me.TextBox503.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label506
        '
        Me.Label506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label506.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label506.Location = New System.Drawing.Point(8, 224)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(296, 24)
        Me.Label506.TabIndex = 20
        Me.Label506.Text = "フィルター長(ウェル内への流入部分長さ)FL(m)"
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox505
        '
        Me.TextBox505.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox505.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox505.Location = New System.Drawing.Point(304, 200)
        Me.TextBox505.Multiline = True
        Me.TextBox505.Name = "TextBox505"
        Me.TextBox505.Size = New System.Drawing.Size(88, 24)
        Me.TextBox505.TabIndex = 5
        Me.TextBox505.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label502
        '
        Me.Label502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label502.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label502.Location = New System.Drawing.Point(8, 104)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(296, 24)
        Me.Label502.TabIndex = 15
        Me.Label502.Text = "初期水位から帯水層下端までの深さ      H (m)"
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox506
        '
        Me.TextBox506.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox506.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox506.Location = New System.Drawing.Point(304, 224)
        Me.TextBox506.Multiline = True
        Me.TextBox506.Name = "TextBox506"
        Me.TextBox506.Size = New System.Drawing.Size(88, 24)
        Me.TextBox506.TabIndex = 6
        Me.TextBox506.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox502
        '
        Me.TextBox502.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox502.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox502.Location = New System.Drawing.Point(304, 104)
        Me.TextBox502.Multiline = True
        Me.TextBox502.Name = "TextBox502"
        Me.TextBox502.ReadOnly = True
        Me.TextBox502.Size = New System.Drawing.Size(88, 24)
        Me.TextBox502.TabIndex = 1
        Me.TextBox502.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label503
        '
        Me.Label503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label503.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label503.Location = New System.Drawing.Point(8, 152)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(296, 24)
        Me.Label503.TabIndex = 17
        Me.Label503.Text = "計画水位低下量 　 　　　　　　　  　  S (m)"
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button501
        '
        Me.Button501.BackColor = System.Drawing.SystemColors.Control
        Me.Button501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button501.Location = New System.Drawing.Point(304, 16)
        Me.Button501.Name = "Button501"
        Me.Button501.Size = New System.Drawing.Size(88, 23)
        Me.Button501.TabIndex = 12
        Me.Button501.Text = "OK"
        Me.Button501.UseVisualStyleBackColor = False
        '
        'Button502
        '
        Me.Button502.BackColor = System.Drawing.SystemColors.Control
        Me.Button502.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button502.Location = New System.Drawing.Point(304, 48)
        Me.Button502.Name = "Button502"
        Me.Button502.Size = New System.Drawing.Size(88, 23)
        Me.Button502.TabIndex = 13
        Me.Button502.Text = "キャンセル"
        Me.Button502.UseVisualStyleBackColor = False
        '
        'TextBox509
        '
        Me.TextBox509.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox509.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox509.Location = New System.Drawing.Point(304, 296)
        Me.TextBox509.Multiline = True
        Me.TextBox509.Name = "TextBox509"
        Me.TextBox509.Size = New System.Drawing.Size(152, 24)
        Me.TextBox509.TabIndex = 9
        Me.TextBox509.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label509
        '
        Me.Label509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label509.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label509.Location = New System.Drawing.Point(8, 296)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(296, 24)
        Me.Label509.TabIndex = 23
        Me.Label509.Text = "貯留係数                               S"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox510
        '
        Me.TextBox510.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox510.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox510.Location = New System.Drawing.Point(304, 320)
        Me.TextBox510.Multiline = True
        Me.TextBox510.Name = "TextBox510"
        Me.TextBox510.Size = New System.Drawing.Size(88, 24)
        Me.TextBox510.TabIndex = 10
        Me.TextBox510.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label510
        '
        Me.Label510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label510.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label510.Location = New System.Drawing.Point(8, 320)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(296, 24)
        Me.Label510.TabIndex = 24
        Me.Label510.Text = "揚水継続時間 (一般に t=14400 min)   t (min)"
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox511
        '
        Me.TextBox511.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox511.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox511.Location = New System.Drawing.Point(304, 344)
        Me.TextBox511.Multiline = True
        Me.TextBox511.Name = "TextBox511"
        Me.TextBox511.Size = New System.Drawing.Size(88, 24)
        Me.TextBox511.TabIndex = 11
        Me.TextBox511.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label511
        '
        Me.Label511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label511.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label511.Location = New System.Drawing.Point(8, 344)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(296, 24)
        Me.Label511.TabIndex = 25
        Me.Label511.Text = "揚水安全率                             ｆ"
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label508
        '
        Me.Label508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label508.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label508.Location = New System.Drawing.Point(8, 272)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(296, 24)
        Me.Label508.TabIndex = 22
        Me.Label508.Text = "透水係数(加重平均値:層別データより)K(m/min)   　"
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox508
        '
        Me.TextBox508.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox508.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox508.Location = New System.Drawing.Point(304, 272)
        Me.TextBox508.Multiline = True
        Me.TextBox508.Name = "TextBox508"
        Me.TextBox508.ReadOnly = True
        Me.TextBox508.Size = New System.Drawing.Size(152, 24)
        Me.TextBox508.TabIndex = 8
        Me.TextBox508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox501
        '
        Me.GroupBox501.Controls.Add(Me.Label514)
        Me.GroupBox501.Controls.Add(Me.Label515)
        Me.GroupBox501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox501.Location = New System.Drawing.Point(472, 272)
        Me.GroupBox501.Name = "GroupBox501"
        Me.GroupBox501.Size = New System.Drawing.Size(264, 64)
        Me.GroupBox501.TabIndex = 28
        Me.GroupBox501.TabStop = False
        Me.GroupBox501.Text = "*参考：貯留係数の概略値"
        '
        'Label514
        '
        Me.Label514.Location = New System.Drawing.Point(16, 16)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(232, 23)
        Me.Label514.TabIndex = 0
        Me.Label514.Text = "被圧地下水の場合　S=0.005～0.0005"
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label515
        '
        Me.Label515.Location = New System.Drawing.Point(16, 40)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(240, 16)
        Me.Label515.TabIndex = 1
        Me.Label515.Text = "不圧地下水の場合　S=0.1～0.3"
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox501
        '
        Me.PictureBox501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox501.Location = New System.Drawing.Point(400, 56)
        Me.PictureBox501.Name = "PictureBox501"
        Me.PictureBox501.Size = New System.Drawing.Size(336, 208)
        Me.PictureBox501.TabIndex = 26
        Me.PictureBox501.TabStop = False
        '
        'GroupBox503
        '
        Me.GroupBox503.Controls.Add(Me.Label13)
        Me.GroupBox503.Controls.Add(Me.Label14)
        Me.GroupBox503.Controls.Add(Me.Label3)
        Me.GroupBox503.Controls.Add(Me.Label15)
        Me.GroupBox503.Controls.Add(Me.Label2)
        Me.GroupBox503.Controls.Add(Me.TextBox5)
        Me.GroupBox503.Controls.Add(Me.Label18)
        Me.GroupBox503.Controls.Add(Me.TextBox6)
        Me.GroupBox503.Controls.Add(Me.TextBox4)
        Me.GroupBox503.Controls.Add(Me.Label16)
        Me.GroupBox503.Controls.Add(Me.Label4)
        Me.GroupBox503.Controls.Add(Me.TextBox8)
        Me.GroupBox503.Controls.Add(Me.Label9)
        Me.GroupBox503.Controls.Add(Me.TextBox11)
        Me.GroupBox503.Controls.Add(Me.TextBox17)
        Me.GroupBox503.Controls.Add(Me.TextBox1)
        Me.GroupBox503.Controls.Add(Me.Label8)
        Me.GroupBox503.Controls.Add(Me.TextBox9)
        Me.GroupBox503.Controls.Add(Me.Label19)
        Me.GroupBox503.Controls.Add(Me.Label12)
        Me.GroupBox503.Controls.Add(Me.TextBox15)
        Me.GroupBox503.Controls.Add(Me.TextBox13)
        Me.GroupBox503.Controls.Add(Me.Label17)
        Me.GroupBox503.Controls.Add(Me.TextBox7)
        Me.GroupBox503.Controls.Add(Me.Label5)
        Me.GroupBox503.Controls.Add(Me.TextBox19)
        Me.GroupBox503.Controls.Add(Me.TextBox20)
        Me.GroupBox503.Controls.Add(Me.TextBox2)
        Me.GroupBox503.Controls.Add(Me.TextBox18)
        Me.GroupBox503.Controls.Add(Me.TextBox14)
        Me.GroupBox503.Controls.Add(Me.TextBox16)
        Me.GroupBox503.Controls.Add(Me.Label7)
        Me.GroupBox503.Controls.Add(Me.Label10)
        Me.GroupBox503.Controls.Add(Me.TextBox3)
        Me.GroupBox503.Controls.Add(Me.Label11)
        Me.GroupBox503.Controls.Add(Me.Label6)
        Me.GroupBox503.Controls.Add(Me.TextBox10)
        Me.GroupBox503.Controls.Add(Me.TextBox12)
        Me.GroupBox503.Controls.Add(Me.PictureBox1)
        Me.GroupBox503.Controls.Add(Me.GroupBox502)
        Me.GroupBox503.Controls.Add(Me.TextBox507)
        Me.GroupBox503.Controls.Add(Me.TextBox501)
        Me.GroupBox503.Controls.Add(Me.Label1)
        Me.GroupBox503.Controls.Add(Me.Label504)
        Me.GroupBox503.Controls.Add(Me.Label505)
        Me.GroupBox503.Controls.Add(Me.Label507)
        Me.GroupBox503.Controls.Add(Me.TextBox512)
        Me.GroupBox503.Controls.Add(Me.TextBox504)
        Me.GroupBox503.Controls.Add(Me.Label501)
        Me.GroupBox503.Controls.Add(Me.TextBox503)
        Me.GroupBox503.Controls.Add(Me.Label506)
        Me.GroupBox503.Controls.Add(Me.TextBox505)
        Me.GroupBox503.Controls.Add(Me.Label502)
        Me.GroupBox503.Controls.Add(Me.TextBox506)
        Me.GroupBox503.Controls.Add(Me.TextBox502)
        Me.GroupBox503.Controls.Add(Me.Label503)
        Me.GroupBox503.Controls.Add(Me.Button501)
        Me.GroupBox503.Controls.Add(Me.Button502)
        Me.GroupBox503.Controls.Add(Me.TextBox509)
        Me.GroupBox503.Controls.Add(Me.Label509)
        Me.GroupBox503.Controls.Add(Me.TextBox510)
        Me.GroupBox503.Controls.Add(Me.Label510)
        Me.GroupBox503.Controls.Add(Me.TextBox511)
        Me.GroupBox503.Controls.Add(Me.Label511)
        Me.GroupBox503.Controls.Add(Me.Label508)
        Me.GroupBox503.Controls.Add(Me.TextBox508)
        Me.GroupBox503.Controls.Add(Me.GroupBox501)
        Me.GroupBox503.Controls.Add(Me.PictureBox501)
        Me.GroupBox503.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox503.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox503.Name = "GroupBox503"
        Me.GroupBox503.Size = New System.Drawing.Size(744, 672)
        Me.GroupBox503.TabIndex = 30
        Me.GroupBox503.TabStop = False
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(608, 376)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 32)
        Me.Label13.TabIndex = 138
        Me.Label13.Text = "注：平均透水係数について"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(608, 408)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 96)
        Me.Label14.TabIndex = 137
        Me.Label14.Text = "被圧地下水の場合の平均透水係数の算定方法は基本データの算定方法に関わらず帯水層全体の平均とする"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(296, 640)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(328, 23)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "＊　不透水層の透水係数は０で入力する"
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label15.Location = New System.Drawing.Point(296, 616)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(376, 24)
        Me.Label15.TabIndex = 97
        Me.Label15.Text = "＊　各層のデータは地表面より順番に入力する"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 376)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(272, 24)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "各層別地質データ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox5.Location = New System.Drawing.Point(56, 472)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(88, 24)
        Me.TextBox5.TabIndex = 72
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 616)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 24)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "9"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox6.Location = New System.Drawing.Point(144, 472)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(136, 24)
        Me.TextBox6.TabIndex = 73
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox4.Location = New System.Drawing.Point(144, 448)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(136, 24)
        Me.TextBox4.TabIndex = 70
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 568)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 24)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "7"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 400)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 24)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "層番号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox8.Location = New System.Drawing.Point(144, 496)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(136, 24)
        Me.TextBox8.TabIndex = 76
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 472)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 24)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "3"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox11.Location = New System.Drawing.Point(56, 544)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(88, 24)
        Me.TextBox11.TabIndex = 81
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox17.Location = New System.Drawing.Point(56, 616)
        Me.TextBox17.Multiline = True
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(88, 24)
        Me.TextBox17.TabIndex = 90
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox1.Location = New System.Drawing.Point(56, 424)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(88, 24)
        Me.TextBox1.TabIndex = 63
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 448)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 24)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox9.Location = New System.Drawing.Point(56, 520)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(88, 24)
        Me.TextBox9.TabIndex = 78
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 640)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 24)
        Me.Label19.TabIndex = 95
        Me.Label19.Text = "10"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 544)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 24)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "6"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox15.Location = New System.Drawing.Point(56, 592)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(88, 24)
        Me.TextBox15.TabIndex = 87
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox13.Location = New System.Drawing.Point(56, 568)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(88, 24)
        Me.TextBox13.TabIndex = 84
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 592)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 89
        Me.Label17.Text = "8"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox7.Location = New System.Drawing.Point(56, 496)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(88, 24)
        Me.TextBox7.TabIndex = 75
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(56, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 24)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "層厚　h(m)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox19.Location = New System.Drawing.Point(56, 640)
        Me.TextBox19.Multiline = True
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(88, 24)
        Me.TextBox19.TabIndex = 93
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox20.Location = New System.Drawing.Point(144, 640)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(136, 24)
        Me.TextBox20.TabIndex = 94
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox2.Location = New System.Drawing.Point(144, 424)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(136, 24)
        Me.TextBox2.TabIndex = 64
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox18.Location = New System.Drawing.Point(144, 616)
        Me.TextBox18.Multiline = True
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(136, 24)
        Me.TextBox18.TabIndex = 91
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox14.Location = New System.Drawing.Point(144, 568)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(136, 24)
        Me.TextBox14.TabIndex = 85
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox16.Location = New System.Drawing.Point(144, 592)
        Me.TextBox16.Multiline = True
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(136, 24)
        Me.TextBox16.TabIndex = 88
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 424)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 496)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 24)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox3.Location = New System.Drawing.Point(56, 448)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(88, 24)
        Me.TextBox3.TabIndex = 69
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 520)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 24)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "5"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(144, 400)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 24)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "透水係数　K(m/min)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox10.Location = New System.Drawing.Point(144, 520)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(136, 24)
        Me.TextBox10.TabIndex = 79
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox12.Location = New System.Drawing.Point(144, 544)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(136, 24)
        Me.TextBox12.TabIndex = 82
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(296, 376)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(304, 224)
        Me.PictureBox1.TabIndex = 50
        Me.PictureBox1.TabStop = False
        '
        'Form5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(744, 677)
        Me.Controls.Add(Me.GroupBox503)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地下水状態・非定常状態"
        Me.GroupBox502.ResumeLayout(False)
        Me.GroupBox501.ResumeLayout(False)
        CType(Me.PictureBox501, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox503.ResumeLayout(False)
        Me.GroupBox503.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox502 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio502 As System.Windows.Forms.RadioButton
    Friend WithEvents Radio501 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox507 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox501 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label504 As System.Windows.Forms.Label
    Friend WithEvents Label505 As System.Windows.Forms.Label
    Friend WithEvents Label507 As System.Windows.Forms.Label
    Friend WithEvents TextBox512 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox504 As System.Windows.Forms.TextBox
    Friend WithEvents Label501 As System.Windows.Forms.Label
    Friend WithEvents TextBox503 As System.Windows.Forms.TextBox
    Friend WithEvents Label506 As System.Windows.Forms.Label
    Friend WithEvents TextBox505 As System.Windows.Forms.TextBox
    Friend WithEvents Label502 As System.Windows.Forms.Label
    Friend WithEvents TextBox506 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox502 As System.Windows.Forms.TextBox
    Friend WithEvents Label503 As System.Windows.Forms.Label
    Friend WithEvents Button501 As System.Windows.Forms.Button
    Friend WithEvents Button502 As System.Windows.Forms.Button
    Friend WithEvents TextBox509 As System.Windows.Forms.TextBox
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents TextBox510 As System.Windows.Forms.TextBox
    Friend WithEvents Label510 As System.Windows.Forms.Label
    Friend WithEvents TextBox511 As System.Windows.Forms.TextBox
    Friend WithEvents Label511 As System.Windows.Forms.Label
    Friend WithEvents Label508 As System.Windows.Forms.Label
    Friend WithEvents TextBox508 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox501 As System.Windows.Forms.GroupBox
    Friend WithEvents Label514 As System.Windows.Forms.Label
    Friend WithEvents Label515 As System.Windows.Forms.Label
    Friend WithEvents PictureBox501 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox503 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
