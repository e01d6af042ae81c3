<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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

    Friend WithEvents Button702 As System.Windows.Forms.Button
    Friend WithEvents Button701 As System.Windows.Forms.Button
    Friend WithEvents GroupBox701 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox701 As System.Windows.Forms.PictureBox


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents Label704 As System.Windows.Forms.Label
    Friend WithEvents Label703 As System.Windows.Forms.Label
    Friend WithEvents Label702 As System.Windows.Forms.Label
    Friend WithEvents Label716 As System.Windows.Forms.Label
    Friend WithEvents Label715 As System.Windows.Forms.Label
    Friend WithEvents Label714 As System.Windows.Forms.Label
    Friend WithEvents Label713 As System.Windows.Forms.Label
    Friend WithEvents Label712 As System.Windows.Forms.Label
    Friend WithEvents Label711 As System.Windows.Forms.Label
    Friend WithEvents Label710 As System.Windows.Forms.Label
    Friend WithEvents Label709 As System.Windows.Forms.Label
    Friend WithEvents Label708 As System.Windows.Forms.Label
    Friend WithEvents Label707 As System.Windows.Forms.Label
    Friend WithEvents Label706 As System.Windows.Forms.Label
    Friend WithEvents Label705 As System.Windows.Forms.Label
    Friend WithEvents TextBox725 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox724 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox723 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox722 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox721 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox720 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox719 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox718 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox717 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox716 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox715 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox714 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox713 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox712 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox711 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox710 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox709 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox708 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox707 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox706 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox705 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox704 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox703 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox702 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox701 As System.Windows.Forms.TextBox
    Friend WithEvents Label701 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label319 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Button702 = New System.Windows.Forms.Button
        Me.Button701 = New System.Windows.Forms.Button
        Me.GroupBox701 = New System.Windows.Forms.GroupBox
        Me.Label704 = New System.Windows.Forms.Label
        Me.Label703 = New System.Windows.Forms.Label
        Me.Label702 = New System.Windows.Forms.Label
        Me.Label716 = New System.Windows.Forms.Label
        Me.Label715 = New System.Windows.Forms.Label
        Me.Label714 = New System.Windows.Forms.Label
        Me.Label713 = New System.Windows.Forms.Label
        Me.Label712 = New System.Windows.Forms.Label
        Me.Label711 = New System.Windows.Forms.Label
        Me.Label710 = New System.Windows.Forms.Label
        Me.Label709 = New System.Windows.Forms.Label
        Me.Label708 = New System.Windows.Forms.Label
        Me.Label707 = New System.Windows.Forms.Label
        Me.Label706 = New System.Windows.Forms.Label
        Me.Label705 = New System.Windows.Forms.Label
        Me.TextBox725 = New System.Windows.Forms.TextBox
        Me.TextBox724 = New System.Windows.Forms.TextBox
        Me.TextBox723 = New System.Windows.Forms.TextBox
        Me.TextBox722 = New System.Windows.Forms.TextBox
        Me.TextBox721 = New System.Windows.Forms.TextBox
        Me.TextBox720 = New System.Windows.Forms.TextBox
        Me.TextBox719 = New System.Windows.Forms.TextBox
        Me.TextBox718 = New System.Windows.Forms.TextBox
        Me.TextBox717 = New System.Windows.Forms.TextBox
        Me.TextBox716 = New System.Windows.Forms.TextBox
        Me.TextBox715 = New System.Windows.Forms.TextBox
        Me.TextBox714 = New System.Windows.Forms.TextBox
        Me.TextBox713 = New System.Windows.Forms.TextBox
        Me.TextBox712 = New System.Windows.Forms.TextBox
        Me.TextBox711 = New System.Windows.Forms.TextBox
        Me.TextBox710 = New System.Windows.Forms.TextBox
        Me.TextBox709 = New System.Windows.Forms.TextBox
        Me.TextBox708 = New System.Windows.Forms.TextBox
        Me.TextBox707 = New System.Windows.Forms.TextBox
        Me.TextBox706 = New System.Windows.Forms.TextBox
        Me.TextBox705 = New System.Windows.Forms.TextBox
        Me.TextBox704 = New System.Windows.Forms.TextBox
        Me.TextBox703 = New System.Windows.Forms.TextBox
        Me.TextBox702 = New System.Windows.Forms.TextBox
        Me.TextBox701 = New System.Windows.Forms.TextBox
        Me.Label701 = New System.Windows.Forms.Label
        Me.PictureBox701 = New System.Windows.Forms.PictureBox
        Me.Label319 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox701.SuspendLayout()
        CType(Me.PictureBox701, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button702
        '
        Me.Button702.BackColor = System.Drawing.SystemColors.Control
        Me.Button702.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button702.Location = New System.Drawing.Point(504, 40)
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
        Me.Button701.Location = New System.Drawing.Point(504, 8)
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
        Me.GroupBox701.Controls.Add(Me.Label716)
        Me.GroupBox701.Controls.Add(Me.Label715)
        Me.GroupBox701.Controls.Add(Me.Label714)
        Me.GroupBox701.Controls.Add(Me.Label713)
        Me.GroupBox701.Controls.Add(Me.Label712)
        Me.GroupBox701.Controls.Add(Me.Label711)
        Me.GroupBox701.Controls.Add(Me.Label710)
        Me.GroupBox701.Controls.Add(Me.Label709)
        Me.GroupBox701.Controls.Add(Me.Label708)
        Me.GroupBox701.Controls.Add(Me.Label707)
        Me.GroupBox701.Controls.Add(Me.Label706)
        Me.GroupBox701.Controls.Add(Me.Label705)
        Me.GroupBox701.Controls.Add(Me.TextBox725)
        Me.GroupBox701.Controls.Add(Me.TextBox724)
        Me.GroupBox701.Controls.Add(Me.TextBox723)
        Me.GroupBox701.Controls.Add(Me.TextBox722)
        Me.GroupBox701.Controls.Add(Me.TextBox721)
        Me.GroupBox701.Controls.Add(Me.TextBox720)
        Me.GroupBox701.Controls.Add(Me.TextBox719)
        Me.GroupBox701.Controls.Add(Me.TextBox718)
        Me.GroupBox701.Controls.Add(Me.TextBox717)
        Me.GroupBox701.Controls.Add(Me.TextBox716)
        Me.GroupBox701.Controls.Add(Me.TextBox715)
        Me.GroupBox701.Controls.Add(Me.TextBox714)
        Me.GroupBox701.Controls.Add(Me.TextBox713)
        Me.GroupBox701.Controls.Add(Me.TextBox712)
        Me.GroupBox701.Controls.Add(Me.TextBox711)
        Me.GroupBox701.Controls.Add(Me.TextBox710)
        Me.GroupBox701.Controls.Add(Me.TextBox709)
        Me.GroupBox701.Controls.Add(Me.TextBox708)
        Me.GroupBox701.Controls.Add(Me.TextBox707)
        Me.GroupBox701.Controls.Add(Me.TextBox706)
        Me.GroupBox701.Controls.Add(Me.TextBox705)
        Me.GroupBox701.Controls.Add(Me.TextBox704)
        Me.GroupBox701.Controls.Add(Me.TextBox703)
        Me.GroupBox701.Controls.Add(Me.TextBox702)
        Me.GroupBox701.Controls.Add(Me.TextBox701)
        Me.GroupBox701.Controls.Add(Me.Label701)
        Me.GroupBox701.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox701.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox701.Name = "GroupBox701"
        Me.GroupBox701.Size = New System.Drawing.Size(257, 384)
        Me.GroupBox701.TabIndex = 0
        Me.GroupBox701.TabStop = False
        Me.GroupBox701.Text = "確認位置の入力"
        '
        'Label704
        '
        Me.Label704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label704.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label704.Location = New System.Drawing.Point(152, 56)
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
        Me.Label703.Location = New System.Drawing.Point(64, 56)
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
        Me.Label702.Location = New System.Drawing.Point(16, 56)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(48, 24)
        Me.Label702.TabIndex = 42
        Me.Label702.Text = "番号"
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label716
        '
        Me.Label716.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label716.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label716.Location = New System.Drawing.Point(16, 344)
        Me.Label716.Name = "Label716"
        Me.Label716.Size = New System.Drawing.Size(48, 24)
        Me.Label716.TabIndex = 41
        Me.Label716.Text = "12"
        Me.Label716.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label715
        '
        Me.Label715.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label715.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label715.Location = New System.Drawing.Point(16, 320)
        Me.Label715.Name = "Label715"
        Me.Label715.Size = New System.Drawing.Size(48, 24)
        Me.Label715.TabIndex = 40
        Me.Label715.Text = "11"
        Me.Label715.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label714
        '
        Me.Label714.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label714.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label714.Location = New System.Drawing.Point(16, 296)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(48, 24)
        Me.Label714.TabIndex = 39
        Me.Label714.Text = "10"
        Me.Label714.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label713
        '
        Me.Label713.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label713.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label713.Location = New System.Drawing.Point(16, 272)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(48, 24)
        Me.Label713.TabIndex = 38
        Me.Label713.Text = "9"
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label712
        '
        Me.Label712.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label712.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label712.Location = New System.Drawing.Point(16, 248)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(48, 24)
        Me.Label712.TabIndex = 37
        Me.Label712.Text = "8"
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label711
        '
        Me.Label711.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label711.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label711.Location = New System.Drawing.Point(16, 224)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(48, 24)
        Me.Label711.TabIndex = 36
        Me.Label711.Text = "7"
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label710
        '
        Me.Label710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label710.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label710.Location = New System.Drawing.Point(16, 200)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(48, 24)
        Me.Label710.TabIndex = 35
        Me.Label710.Text = "6"
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label709
        '
        Me.Label709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label709.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label709.Location = New System.Drawing.Point(16, 176)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(48, 24)
        Me.Label709.TabIndex = 34
        Me.Label709.Text = "5"
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label708
        '
        Me.Label708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label708.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label708.Location = New System.Drawing.Point(16, 152)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(48, 24)
        Me.Label708.TabIndex = 33
        Me.Label708.Text = "4"
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label707
        '
        Me.Label707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label707.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label707.Location = New System.Drawing.Point(16, 128)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(48, 24)
        Me.Label707.TabIndex = 32
        Me.Label707.Text = "3"
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label706
        '
        Me.Label706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label706.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label706.Location = New System.Drawing.Point(16, 104)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(48, 24)
        Me.Label706.TabIndex = 31
        Me.Label706.Text = "2"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label705
        '
        Me.Label705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label705.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label705.Location = New System.Drawing.Point(16, 80)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(48, 24)
        Me.Label705.TabIndex = 30
        Me.Label705.Text = "1"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox725
        '
        Me.TextBox725.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox725.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox725.Location = New System.Drawing.Point(152, 344)
        Me.TextBox725.Multiline = True
        Me.TextBox725.Name = "TextBox725"
        Me.TextBox725.Size = New System.Drawing.Size(88, 24)
        Me.TextBox725.TabIndex = 24
        Me.TextBox725.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox724
        '
        Me.TextBox724.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox724.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox724.Location = New System.Drawing.Point(64, 344)
        Me.TextBox724.Multiline = True
        Me.TextBox724.Name = "TextBox724"
        Me.TextBox724.Size = New System.Drawing.Size(88, 24)
        Me.TextBox724.TabIndex = 23
        Me.TextBox724.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox723
        '
        Me.TextBox723.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox723.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox723.Location = New System.Drawing.Point(152, 320)
        Me.TextBox723.Multiline = True
        Me.TextBox723.Name = "TextBox723"
        Me.TextBox723.Size = New System.Drawing.Size(88, 24)
        Me.TextBox723.TabIndex = 22
        Me.TextBox723.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox722
        '
        Me.TextBox722.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox722.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox722.Location = New System.Drawing.Point(64, 320)
        Me.TextBox722.Multiline = True
        Me.TextBox722.Name = "TextBox722"
        Me.TextBox722.Size = New System.Drawing.Size(88, 24)
        Me.TextBox722.TabIndex = 21
        Me.TextBox722.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox721
        '
        Me.TextBox721.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox721.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox721.Location = New System.Drawing.Point(152, 296)
        Me.TextBox721.Multiline = True
        Me.TextBox721.Name = "TextBox721"
        Me.TextBox721.Size = New System.Drawing.Size(88, 24)
        Me.TextBox721.TabIndex = 20
        Me.TextBox721.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox720
        '
        Me.TextBox720.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox720.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox720.Location = New System.Drawing.Point(64, 296)
        Me.TextBox720.Multiline = True
        Me.TextBox720.Name = "TextBox720"
        Me.TextBox720.Size = New System.Drawing.Size(88, 24)
        Me.TextBox720.TabIndex = 19
        Me.TextBox720.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox719
        '
        Me.TextBox719.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox719.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox719.Location = New System.Drawing.Point(152, 272)
        Me.TextBox719.Multiline = True
        Me.TextBox719.Name = "TextBox719"
        Me.TextBox719.Size = New System.Drawing.Size(88, 24)
        Me.TextBox719.TabIndex = 18
        Me.TextBox719.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox718
        '
        Me.TextBox718.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox718.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox718.Location = New System.Drawing.Point(64, 272)
        Me.TextBox718.Multiline = True
        Me.TextBox718.Name = "TextBox718"
        Me.TextBox718.Size = New System.Drawing.Size(88, 24)
        Me.TextBox718.TabIndex = 17
        Me.TextBox718.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox717
        '
        Me.TextBox717.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox717.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox717.Location = New System.Drawing.Point(152, 248)
        Me.TextBox717.Multiline = True
        Me.TextBox717.Name = "TextBox717"
        Me.TextBox717.Size = New System.Drawing.Size(88, 24)
        Me.TextBox717.TabIndex = 16
        Me.TextBox717.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox716
        '
        Me.TextBox716.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox716.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox716.Location = New System.Drawing.Point(64, 248)
        Me.TextBox716.Multiline = True
        Me.TextBox716.Name = "TextBox716"
        Me.TextBox716.Size = New System.Drawing.Size(88, 24)
        Me.TextBox716.TabIndex = 15
        Me.TextBox716.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox715
        '
        Me.TextBox715.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox715.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox715.Location = New System.Drawing.Point(152, 224)
        Me.TextBox715.Multiline = True
        Me.TextBox715.Name = "TextBox715"
        Me.TextBox715.Size = New System.Drawing.Size(88, 24)
        Me.TextBox715.TabIndex = 14
        Me.TextBox715.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox714
        '
        Me.TextBox714.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox714.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox714.Location = New System.Drawing.Point(64, 224)
        Me.TextBox714.Multiline = True
        Me.TextBox714.Name = "TextBox714"
        Me.TextBox714.Size = New System.Drawing.Size(88, 24)
        Me.TextBox714.TabIndex = 13
        Me.TextBox714.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox713
        '
        Me.TextBox713.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox713.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox713.Location = New System.Drawing.Point(152, 200)
        Me.TextBox713.Multiline = True
        Me.TextBox713.Name = "TextBox713"
        Me.TextBox713.Size = New System.Drawing.Size(88, 24)
        Me.TextBox713.TabIndex = 12
        Me.TextBox713.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox712
        '
        Me.TextBox712.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox712.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox712.Location = New System.Drawing.Point(64, 200)
        Me.TextBox712.Multiline = True
        Me.TextBox712.Name = "TextBox712"
        Me.TextBox712.Size = New System.Drawing.Size(88, 24)
        Me.TextBox712.TabIndex = 11
        Me.TextBox712.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox711
        '
        Me.TextBox711.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox711.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox711.Location = New System.Drawing.Point(152, 176)
        Me.TextBox711.Multiline = True
        Me.TextBox711.Name = "TextBox711"
        Me.TextBox711.Size = New System.Drawing.Size(88, 24)
        Me.TextBox711.TabIndex = 10
        Me.TextBox711.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox710
        '
        Me.TextBox710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox710.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox710.Location = New System.Drawing.Point(64, 176)
        Me.TextBox710.Multiline = True
        Me.TextBox710.Name = "TextBox710"
        Me.TextBox710.Size = New System.Drawing.Size(88, 24)
        Me.TextBox710.TabIndex = 9
        Me.TextBox710.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox709
        '
        Me.TextBox709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox709.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox709.Location = New System.Drawing.Point(152, 152)
        Me.TextBox709.Multiline = True
        Me.TextBox709.Name = "TextBox709"
        Me.TextBox709.Size = New System.Drawing.Size(88, 24)
        Me.TextBox709.TabIndex = 8
        Me.TextBox709.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox708
        '
        Me.TextBox708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox708.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox708.Location = New System.Drawing.Point(64, 152)
        Me.TextBox708.Multiline = True
        Me.TextBox708.Name = "TextBox708"
        Me.TextBox708.Size = New System.Drawing.Size(88, 24)
        Me.TextBox708.TabIndex = 7
        Me.TextBox708.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox707
        '
        Me.TextBox707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox707.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox707.Location = New System.Drawing.Point(152, 128)
        Me.TextBox707.Multiline = True
        Me.TextBox707.Name = "TextBox707"
        Me.TextBox707.Size = New System.Drawing.Size(88, 24)
        Me.TextBox707.TabIndex = 6
        Me.TextBox707.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox706
        '
        Me.TextBox706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox706.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox706.Location = New System.Drawing.Point(64, 128)
        Me.TextBox706.Multiline = True
        Me.TextBox706.Name = "TextBox706"
        Me.TextBox706.Size = New System.Drawing.Size(88, 24)
        Me.TextBox706.TabIndex = 5
        Me.TextBox706.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox705
        '
        Me.TextBox705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox705.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox705.Location = New System.Drawing.Point(152, 104)
        Me.TextBox705.Multiline = True
        Me.TextBox705.Name = "TextBox705"
        Me.TextBox705.Size = New System.Drawing.Size(88, 24)
        Me.TextBox705.TabIndex = 4
        Me.TextBox705.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox704
        '
        Me.TextBox704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox704.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox704.Location = New System.Drawing.Point(64, 104)
        Me.TextBox704.Multiline = True
        Me.TextBox704.Name = "TextBox704"
        Me.TextBox704.Size = New System.Drawing.Size(88, 24)
        Me.TextBox704.TabIndex = 3
        Me.TextBox704.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox703
        '
        Me.TextBox703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox703.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox703.Location = New System.Drawing.Point(152, 80)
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
        Me.TextBox702.Location = New System.Drawing.Point(64, 80)
        Me.TextBox702.Multiline = True
        Me.TextBox702.Name = "TextBox702"
        Me.TextBox702.Size = New System.Drawing.Size(88, 24)
        Me.TextBox702.TabIndex = 1
        Me.TextBox702.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox701
        '
        Me.TextBox701.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox701.Location = New System.Drawing.Point(152, 24)
        Me.TextBox701.Multiline = True
        Me.TextBox701.Name = "TextBox701"
        Me.TextBox701.Size = New System.Drawing.Size(88, 24)
        Me.TextBox701.TabIndex = 0
        Me.TextBox701.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label701
        '
        Me.Label701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label701.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label701.Location = New System.Drawing.Point(16, 24)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(136, 24)
        Me.Label701.TabIndex = 0
        Me.Label701.Text = "確認位置数　NJ≦12"
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox701
        '
        Me.PictureBox701.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox701.Name = "PictureBox701"
        Me.PictureBox701.Size = New System.Drawing.Size(350, 353)
        Me.PictureBox701.TabIndex = 45
        Me.PictureBox701.TabStop = False
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.SystemColors.Control
        Me.Label319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label319.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Red
        Me.Label319.Location = New System.Drawing.Point(16, 24)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(344, 32)
        Me.Label319.TabIndex = 47
        Me.Label319.Text = "*座標は、第Ⅰ象限に＋値で入力"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(281, 77)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(104, 22)
        Me.TextBox1.TabIndex = 66
        Me.TextBox1.Text = "座標図ズーム"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"自動", "500%", "400%", "300%", "250%", "200%", "150%", "125%", "1000%"})
        Me.ComboBox6.Location = New System.Drawing.Point(385, 77)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox6.TabIndex = 65
        Me.ComboBox6.Text = "自動"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox701)
        Me.Panel1.Location = New System.Drawing.Point(281, 105)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 361)
        Me.Panel1.TabIndex = 64
        '
        'Form7
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(656, 478)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label319)
        Me.Controls.Add(Me.GroupBox701)
        Me.Controls.Add(Me.Button702)
        Me.Controls.Add(Me.Button701)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "水位低下確認位置"
        Me.GroupBox701.ResumeLayout(False)
        Me.GroupBox701.PerformLayout()
        CType(Me.PictureBox701, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
