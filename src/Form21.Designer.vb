<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form21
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

    Friend WithEvents Label2101 As System.Windows.Forms.Label
    Friend WithEvents TextBox2101 As System.Windows.Forms.TextBox
    Friend WithEvents Label2102 As System.Windows.Forms.Label
    Friend WithEvents TextBox2102 As System.Windows.Forms.TextBox
    Friend WithEvents Label2103 As System.Windows.Forms.Label
    Friend WithEvents TextBox2103 As System.Windows.Forms.TextBox
    Friend WithEvents Label2104 As System.Windows.Forms.Label
    Friend WithEvents TextBox2104 As System.Windows.Forms.TextBox
    Friend WithEvents Label2105 As System.Windows.Forms.Label
    Friend WithEvents TextBox2105 As System.Windows.Forms.TextBox
    Friend WithEvents Label2106 As System.Windows.Forms.Label
    Friend WithEvents TextBox2106 As System.Windows.Forms.TextBox
    Friend WithEvents Label2107 As System.Windows.Forms.Label
    Friend WithEvents TextBox2107 As System.Windows.Forms.TextBox
    Friend WithEvents Label2108 As System.Windows.Forms.Label
    Friend WithEvents TextBox2108 As System.Windows.Forms.TextBox
    Friend WithEvents Label2109 As System.Windows.Forms.Label
    Friend WithEvents TextBox2109 As System.Windows.Forms.TextBox
    Friend WithEvents Label2110 As System.Windows.Forms.Label
    Friend WithEvents TextBox2110 As System.Windows.Forms.TextBox
    Friend WithEvents Label2111 As System.Windows.Forms.Label
    Friend WithEvents TextBox2111 As System.Windows.Forms.TextBox
    Friend WithEvents Label2118 As System.Windows.Forms.Label
    Friend WithEvents TextBox2118 As System.Windows.Forms.TextBox
    Friend WithEvents Label2119 As System.Windows.Forms.Label
    Friend WithEvents TextBox2119 As System.Windows.Forms.TextBox
    Friend WithEvents Label2120 As System.Windows.Forms.Label
    Friend WithEvents TextBox2120 As System.Windows.Forms.TextBox
    Friend WithEvents Label2121 As System.Windows.Forms.Label
    Friend WithEvents TextBox2121 As System.Windows.Forms.TextBox
    Friend WithEvents Label2122 As System.Windows.Forms.Label
    Friend WithEvents TextBox2122 As System.Windows.Forms.TextBox
    Friend WithEvents Label2123 As System.Windows.Forms.Label
    Friend WithEvents TextBox2123 As System.Windows.Forms.TextBox
    Friend WithEvents Label2124 As System.Windows.Forms.Label
    Friend WithEvents TextBox2124 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2101 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2102 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2103 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2104 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2112 As System.Windows.Forms.Label
    Friend WithEvents TextBox2112 As System.Windows.Forms.TextBox
    Friend WithEvents Label2113 As System.Windows.Forms.Label
    Friend WithEvents TextBox2113 As System.Windows.Forms.TextBox
    Friend WithEvents Label2114 As System.Windows.Forms.Label
    Friend WithEvents TextBox2114 As System.Windows.Forms.TextBox
    Friend WithEvents Label2115 As System.Windows.Forms.Label
    Friend WithEvents TextBox2115 As System.Windows.Forms.TextBox
    Friend WithEvents Label2116 As System.Windows.Forms.Label
    Friend WithEvents TextBox2116 As System.Windows.Forms.TextBox
    Friend WithEvents Label2117 As System.Windows.Forms.Label
    Friend WithEvents TextBox2117 As System.Windows.Forms.TextBox
    Friend WithEvents Label2125 As System.Windows.Forms.Label
    Friend WithEvents TextBox2125 As System.Windows.Forms.TextBox
    Friend WithEvents Label2144 As System.Windows.Forms.Label
    Friend WithEvents TextBox2144 As System.Windows.Forms.TextBox
    Friend WithEvents Label2145 As System.Windows.Forms.Label
    Friend WithEvents TextBox2145 As System.Windows.Forms.TextBox
    Friend WithEvents Label2146 As System.Windows.Forms.Label
    Friend WithEvents TextBox2146 As System.Windows.Forms.TextBox
    Friend WithEvents Label2147 As System.Windows.Forms.Label
    Friend WithEvents TextBox2147 As System.Windows.Forms.TextBox
    Friend WithEvents Label2148 As System.Windows.Forms.Label
    Friend WithEvents TextBox2148 As System.Windows.Forms.TextBox
    Friend WithEvents Label2149 As System.Windows.Forms.Label
    Friend WithEvents TextBox2149 As System.Windows.Forms.TextBox
    Friend WithEvents Label2150 As System.Windows.Forms.Label
    Friend WithEvents TextBox2150 As System.Windows.Forms.TextBox
    Friend WithEvents Label2126 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2101 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2102 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2105 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2130 As System.Windows.Forms.Label
    Friend WithEvents TextBox2130 As System.Windows.Forms.TextBox
    Friend WithEvents Label2131 As System.Windows.Forms.Label
    Friend WithEvents TextBox2131 As System.Windows.Forms.TextBox
    Friend WithEvents Label2132 As System.Windows.Forms.Label
    Friend WithEvents TextBox2132 As System.Windows.Forms.TextBox
    Friend WithEvents Label2133 As System.Windows.Forms.Label
    Friend WithEvents TextBox2133 As System.Windows.Forms.TextBox
    Friend WithEvents Label2134 As System.Windows.Forms.Label
    Friend WithEvents TextBox2134 As System.Windows.Forms.TextBox
    Friend WithEvents Label2135 As System.Windows.Forms.Label
    Friend WithEvents TextBox2135 As System.Windows.Forms.TextBox
    Friend WithEvents Label2136 As System.Windows.Forms.Label
    Friend WithEvents TextBox2136 As System.Windows.Forms.TextBox
    Friend WithEvents Label2137 As System.Windows.Forms.Label
    Friend WithEvents TextBox2137 As System.Windows.Forms.TextBox
    Friend WithEvents Label2138 As System.Windows.Forms.Label
    Friend WithEvents TextBox2138 As System.Windows.Forms.TextBox
    Friend WithEvents Label2139 As System.Windows.Forms.Label
    Friend WithEvents TextBox2139 As System.Windows.Forms.TextBox
    Friend WithEvents Label2140 As System.Windows.Forms.Label
    Friend WithEvents TextBox2140 As System.Windows.Forms.TextBox
    Friend WithEvents Label2141 As System.Windows.Forms.Label
    Friend WithEvents TextBox2141 As System.Windows.Forms.TextBox
    Friend WithEvents Label2142 As System.Windows.Forms.Label
    Friend WithEvents TextBox2142 As System.Windows.Forms.TextBox
    Friend WithEvents Label2143 As System.Windows.Forms.Label
    Friend WithEvents TextBox2143 As System.Windows.Forms.TextBox
    Friend WithEvents Button2103 As System.Windows.Forms.Button
    Friend WithEvents Button2101 As System.Windows.Forms.Button
    Friend WithEvents Button2102 As System.Windows.Forms.Button
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label2101 = New System.Windows.Forms.Label
        Me.TextBox2101 = New System.Windows.Forms.TextBox
        Me.Label2102 = New System.Windows.Forms.Label
        Me.TextBox2102 = New System.Windows.Forms.TextBox
        Me.Label2103 = New System.Windows.Forms.Label
        Me.TextBox2103 = New System.Windows.Forms.TextBox
        Me.Label2104 = New System.Windows.Forms.Label
        Me.TextBox2104 = New System.Windows.Forms.TextBox
        Me.Label2105 = New System.Windows.Forms.Label
        Me.TextBox2105 = New System.Windows.Forms.TextBox
        Me.Label2106 = New System.Windows.Forms.Label
        Me.TextBox2106 = New System.Windows.Forms.TextBox
        Me.Label2107 = New System.Windows.Forms.Label
        Me.TextBox2107 = New System.Windows.Forms.TextBox
        Me.Label2108 = New System.Windows.Forms.Label
        Me.TextBox2108 = New System.Windows.Forms.TextBox
        Me.Label2109 = New System.Windows.Forms.Label
        Me.TextBox2109 = New System.Windows.Forms.TextBox
        Me.Label2110 = New System.Windows.Forms.Label
        Me.TextBox2110 = New System.Windows.Forms.TextBox
        Me.Label2111 = New System.Windows.Forms.Label
        Me.TextBox2111 = New System.Windows.Forms.TextBox
        Me.Label2118 = New System.Windows.Forms.Label
        Me.TextBox2118 = New System.Windows.Forms.TextBox
        Me.Label2119 = New System.Windows.Forms.Label
        Me.TextBox2119 = New System.Windows.Forms.TextBox
        Me.Label2120 = New System.Windows.Forms.Label
        Me.TextBox2120 = New System.Windows.Forms.TextBox
        Me.Label2121 = New System.Windows.Forms.Label
        Me.TextBox2121 = New System.Windows.Forms.TextBox
        Me.Label2122 = New System.Windows.Forms.Label
        Me.TextBox2122 = New System.Windows.Forms.TextBox
        Me.Label2123 = New System.Windows.Forms.Label
        Me.TextBox2123 = New System.Windows.Forms.TextBox
        Me.Label2124 = New System.Windows.Forms.Label
        Me.TextBox2124 = New System.Windows.Forms.TextBox
        Me.CheckBox2101 = New System.Windows.Forms.CheckBox
        Me.CheckBox2102 = New System.Windows.Forms.CheckBox
        Me.CheckBox2103 = New System.Windows.Forms.CheckBox
        Me.CheckBox2104 = New System.Windows.Forms.CheckBox
        Me.Label2112 = New System.Windows.Forms.Label
        Me.TextBox2112 = New System.Windows.Forms.TextBox
        Me.Label2113 = New System.Windows.Forms.Label
        Me.TextBox2113 = New System.Windows.Forms.TextBox
        Me.Label2114 = New System.Windows.Forms.Label
        Me.TextBox2114 = New System.Windows.Forms.TextBox
        Me.Label2115 = New System.Windows.Forms.Label
        Me.TextBox2115 = New System.Windows.Forms.TextBox
        Me.Label2116 = New System.Windows.Forms.Label
        Me.TextBox2116 = New System.Windows.Forms.TextBox
        Me.Label2117 = New System.Windows.Forms.Label
        Me.TextBox2117 = New System.Windows.Forms.TextBox
        Me.Label2125 = New System.Windows.Forms.Label
        Me.TextBox2125 = New System.Windows.Forms.TextBox
        Me.Label2144 = New System.Windows.Forms.Label
        Me.TextBox2144 = New System.Windows.Forms.TextBox
        Me.Label2145 = New System.Windows.Forms.Label
        Me.TextBox2145 = New System.Windows.Forms.TextBox
        Me.Label2146 = New System.Windows.Forms.Label
        Me.TextBox2146 = New System.Windows.Forms.TextBox
        Me.Label2147 = New System.Windows.Forms.Label
        Me.TextBox2147 = New System.Windows.Forms.TextBox
        Me.Label2148 = New System.Windows.Forms.Label
        Me.TextBox2148 = New System.Windows.Forms.TextBox
        Me.Label2149 = New System.Windows.Forms.Label
        Me.TextBox2149 = New System.Windows.Forms.TextBox
        Me.Label2150 = New System.Windows.Forms.Label
        Me.TextBox2150 = New System.Windows.Forms.TextBox
        Me.Label2126 = New System.Windows.Forms.Label
        Me.RadioButton2101 = New System.Windows.Forms.RadioButton
        Me.RadioButton2102 = New System.Windows.Forms.RadioButton
        Me.CheckBox2105 = New System.Windows.Forms.CheckBox
        Me.Label2130 = New System.Windows.Forms.Label
        Me.TextBox2130 = New System.Windows.Forms.TextBox
        Me.Label2131 = New System.Windows.Forms.Label
        Me.TextBox2131 = New System.Windows.Forms.TextBox
        Me.Label2132 = New System.Windows.Forms.Label
        Me.TextBox2132 = New System.Windows.Forms.TextBox
        Me.Label2133 = New System.Windows.Forms.Label
        Me.TextBox2133 = New System.Windows.Forms.TextBox
        Me.Label2134 = New System.Windows.Forms.Label
        Me.TextBox2134 = New System.Windows.Forms.TextBox
        Me.Label2135 = New System.Windows.Forms.Label
        Me.TextBox2135 = New System.Windows.Forms.TextBox
        Me.Label2136 = New System.Windows.Forms.Label
        Me.TextBox2136 = New System.Windows.Forms.TextBox
        Me.Label2137 = New System.Windows.Forms.Label
        Me.TextBox2137 = New System.Windows.Forms.TextBox
        Me.Label2138 = New System.Windows.Forms.Label
        Me.TextBox2138 = New System.Windows.Forms.TextBox
        Me.Label2139 = New System.Windows.Forms.Label
        Me.TextBox2139 = New System.Windows.Forms.TextBox
        Me.Label2140 = New System.Windows.Forms.Label
        Me.TextBox2140 = New System.Windows.Forms.TextBox
        Me.Label2141 = New System.Windows.Forms.Label
        Me.TextBox2141 = New System.Windows.Forms.TextBox
        Me.Label2142 = New System.Windows.Forms.Label
        Me.TextBox2142 = New System.Windows.Forms.TextBox
        Me.Label2143 = New System.Windows.Forms.Label
        Me.TextBox2143 = New System.Windows.Forms.TextBox
        Me.Button2103 = New System.Windows.Forms.Button
        Me.Button2101 = New System.Windows.Forms.Button
        Me.Button2102 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label2101
        '
        Me.Label2101.Location = New System.Drawing.Point(8, 8)
        Me.Label2101.Name = "Label2101"
        Me.Label2101.Size = New System.Drawing.Size(208, 20)
        Me.Label2101.TabIndex = 0
        Me.Label2101.Text = "ストレーナ長 L (m)"
        '
        'TextBox2101
        '
        Me.TextBox2101.Location = New System.Drawing.Point(216, 8)
        Me.TextBox2101.Name = "TextBox2101"
        Me.TextBox2101.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2101.TabIndex = 1
        Me.TextBox2101.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2102
        '
        Me.Label2102.Location = New System.Drawing.Point(8, 32)
        Me.Label2102.Name = "Label2102"
        Me.Label2102.Size = New System.Drawing.Size(208, 20)
        Me.Label2102.TabIndex = 2
        Me.Label2102.Text = "揚水管管径 D (m)"
        '
        'TextBox2102
        '
        Me.TextBox2102.Location = New System.Drawing.Point(216, 32)
        Me.TextBox2102.Name = "TextBox2102"
        Me.TextBox2102.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2102.TabIndex = 3
        Me.TextBox2102.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2103
        '
        Me.Label2103.Location = New System.Drawing.Point(8, 56)
        Me.Label2103.Name = "Label2103"
        Me.Label2103.Size = New System.Drawing.Size(208, 20)
        Me.Label2103.TabIndex = 4
        Me.Label2103.Text = "排水管直管長 Ls (m)"
        '
        'TextBox2103
        '
        Me.TextBox2103.Location = New System.Drawing.Point(216, 56)
        Me.TextBox2103.Name = "TextBox2103"
        Me.TextBox2103.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2103.TabIndex = 5
        Me.TextBox2103.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2104
        '
        Me.Label2104.Location = New System.Drawing.Point(8, 80)
        Me.Label2104.Name = "Label2104"
        Me.Label2104.Size = New System.Drawing.Size(208, 20)
        Me.Label2104.TabIndex = 6
        Me.Label2104.Text = "エルボ(90°)個数 n1"
        '
        'TextBox2104
        '
        Me.TextBox2104.Location = New System.Drawing.Point(216, 80)
        Me.TextBox2104.Name = "TextBox2104"
        Me.TextBox2104.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2104.TabIndex = 7
        Me.TextBox2104.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2105
        '
        Me.Label2105.Location = New System.Drawing.Point(8, 104)
        Me.Label2105.Name = "Label2105"
        Me.Label2105.Size = New System.Drawing.Size(208, 20)
        Me.Label2105.TabIndex = 8
        Me.Label2105.Text = "エルボ(45°)個数 n2"
        '
        'TextBox2105
        '
        Me.TextBox2105.Location = New System.Drawing.Point(216, 104)
        Me.TextBox2105.Name = "TextBox2105"
        Me.TextBox2105.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2105.TabIndex = 9
        Me.TextBox2105.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2106
        '
        Me.Label2106.Location = New System.Drawing.Point(8, 128)
        Me.Label2106.Name = "Label2106"
        Me.Label2106.Size = New System.Drawing.Size(208, 20)
        Me.Label2106.TabIndex = 10
        Me.Label2106.Text = "スリース弁 n3"
        '
        'TextBox2106
        '
        Me.TextBox2106.Location = New System.Drawing.Point(216, 128)
        Me.TextBox2106.Name = "TextBox2106"
        Me.TextBox2106.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2106.TabIndex = 11
        Me.TextBox2106.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2107
        '
        Me.Label2107.Location = New System.Drawing.Point(8, 152)
        Me.Label2107.Name = "Label2107"
        Me.Label2107.Size = New System.Drawing.Size(208, 20)
        Me.Label2107.TabIndex = 12
        Me.Label2107.Text = "チャッキ弁 n4"
        '
        'TextBox2107
        '
        Me.TextBox2107.Location = New System.Drawing.Point(216, 152)
        Me.TextBox2107.Name = "TextBox2107"
        Me.TextBox2107.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2107.TabIndex = 13
        Me.TextBox2107.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2108
        '
        Me.Label2108.Location = New System.Drawing.Point(8, 176)
        Me.Label2108.Name = "Label2108"
        Me.Label2108.Size = New System.Drawing.Size(208, 20)
        Me.Label2108.TabIndex = 14
        Me.Label2108.Text = "揚水ポンプ口径 Dp (mm)"
        '
        'TextBox2108
        '
        Me.TextBox2108.Location = New System.Drawing.Point(216, 176)
        Me.TextBox2108.Name = "TextBox2108"
        Me.TextBox2108.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2108.TabIndex = 15
        Me.TextBox2108.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2109
        '
        Me.Label2109.Location = New System.Drawing.Point(8, 200)
        Me.Label2109.Name = "Label2109"
        Me.Label2109.Size = New System.Drawing.Size(208, 20)
        Me.Label2109.TabIndex = 16
        Me.Label2109.Text = "ポンプの可能揚水量 qp (m3/min)"
        '
        'TextBox2109
        '
        Me.TextBox2109.Location = New System.Drawing.Point(216, 200)
        Me.TextBox2109.Name = "TextBox2109"
        Me.TextBox2109.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2109.TabIndex = 17
        Me.TextBox2109.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2110
        '
        Me.Label2110.Location = New System.Drawing.Point(8, 224)
        Me.Label2110.Name = "Label2110"
        Me.Label2110.Size = New System.Drawing.Size(208, 20)
        Me.Label2110.TabIndex = 18
        Me.Label2110.Text = "揚水ポンプの揚程 H (m)"
        '
        'TextBox2110
        '
        Me.TextBox2110.Location = New System.Drawing.Point(216, 224)
        Me.TextBox2110.Name = "TextBox2110"
        Me.TextBox2110.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2110.TabIndex = 19
        Me.TextBox2110.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2111
        '
        Me.Label2111.Location = New System.Drawing.Point(8, 248)
        Me.Label2111.Name = "Label2111"
        Me.Label2111.Size = New System.Drawing.Size(208, 20)
        Me.Label2111.TabIndex = 20
        Me.Label2111.Text = "設計必要揚水量 qb (m3/min)"
        '
        'TextBox2111
        '
        Me.TextBox2111.Location = New System.Drawing.Point(216, 248)
        Me.TextBox2111.Name = "TextBox2111"
        Me.TextBox2111.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2111.TabIndex = 21
        Me.TextBox2111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2118
        '
        Me.Label2118.Location = New System.Drawing.Point(8, 272)
        Me.Label2118.Name = "Label2118"
        Me.Label2118.Size = New System.Drawing.Size(208, 20)
        Me.Label2118.TabIndex = 22
        Me.Label2118.Text = "揚水ポンプ位置 SH (m)"
        '
        'TextBox2118
        '
        Me.TextBox2118.Location = New System.Drawing.Point(216, 272)
        Me.TextBox2118.Name = "TextBox2118"
        Me.TextBox2118.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2118.TabIndex = 23
        Me.TextBox2118.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2119
        '
        Me.Label2119.Location = New System.Drawing.Point(8, 296)
        Me.Label2119.Name = "Label2119"
        Me.Label2119.Size = New System.Drawing.Size(208, 20)
        Me.Label2119.TabIndex = 24
        Me.Label2119.Text = "地上揚程 DH (m)"
        '
        'TextBox2119
        '
        Me.TextBox2119.Location = New System.Drawing.Point(216, 296)
        Me.TextBox2119.Name = "TextBox2119"
        Me.TextBox2119.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2119.TabIndex = 25
        Me.TextBox2119.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2120
        '
        Me.Label2120.Location = New System.Drawing.Point(8, 320)
        Me.Label2120.Name = "Label2120"
        Me.Label2120.Size = New System.Drawing.Size(208, 20)
        Me.Label2120.TabIndex = 26
        Me.Label2120.Text = "直管の損失係数 f0"
        '
        'TextBox2120
        '
        Me.TextBox2120.Location = New System.Drawing.Point(216, 320)
        Me.TextBox2120.Name = "TextBox2120"
        Me.TextBox2120.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2120.TabIndex = 27
        Me.TextBox2120.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2121
        '
        Me.Label2121.Location = New System.Drawing.Point(8, 344)
        Me.Label2121.Name = "Label2121"
        Me.Label2121.Size = New System.Drawing.Size(208, 20)
        Me.Label2121.TabIndex = 28
        Me.Label2121.Text = "エルボ(90°)の損失係数 f1"
        '
        'TextBox2121
        '
        Me.TextBox2121.Location = New System.Drawing.Point(216, 344)
        Me.TextBox2121.Name = "TextBox2121"
        Me.TextBox2121.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2121.TabIndex = 29
        Me.TextBox2121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2122
        '
        Me.Label2122.Location = New System.Drawing.Point(8, 368)
        Me.Label2122.Name = "Label2122"
        Me.Label2122.Size = New System.Drawing.Size(208, 20)
        Me.Label2122.TabIndex = 30
        Me.Label2122.Text = "エルボ(45°)の損失係数 f2"
        '
        'TextBox2122
        '
        Me.TextBox2122.Location = New System.Drawing.Point(216, 368)
        Me.TextBox2122.Name = "TextBox2122"
        Me.TextBox2122.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2122.TabIndex = 31
        Me.TextBox2122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2123
        '
        Me.Label2123.Location = New System.Drawing.Point(8, 392)
        Me.Label2123.Name = "Label2123"
        Me.Label2123.Size = New System.Drawing.Size(208, 20)
        Me.Label2123.TabIndex = 32
        Me.Label2123.Text = "スリース弁の損失係数 f3"
        '
        'TextBox2123
        '
        Me.TextBox2123.Location = New System.Drawing.Point(216, 392)
        Me.TextBox2123.Name = "TextBox2123"
        Me.TextBox2123.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2123.TabIndex = 33
        Me.TextBox2123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2124
        '
        Me.Label2124.Location = New System.Drawing.Point(8, 416)
        Me.Label2124.Name = "Label2124"
        Me.Label2124.Size = New System.Drawing.Size(208, 20)
        Me.Label2124.TabIndex = 34
        Me.Label2124.Text = "チャッキ弁の損失係数 f4"
        '
        'TextBox2124
        '
        Me.TextBox2124.Location = New System.Drawing.Point(216, 416)
        Me.TextBox2124.Name = "TextBox2124"
        Me.TextBox2124.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2124.TabIndex = 35
        Me.TextBox2124.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox2101
        '
        Me.CheckBox2101.Location = New System.Drawing.Point(316, 320)
        Me.CheckBox2101.Name = "CheckBox2101"
        Me.CheckBox2101.Size = New System.Drawing.Size(88, 20)
        Me.CheckBox2101.TabIndex = 36
        Me.CheckBox2101.Text = "公式"
        '
        'CheckBox2102
        '
        Me.CheckBox2102.Location = New System.Drawing.Point(316, 344)
        Me.CheckBox2102.Name = "CheckBox2102"
        Me.CheckBox2102.Size = New System.Drawing.Size(88, 20)
        Me.CheckBox2102.TabIndex = 37
        Me.CheckBox2102.Text = "便覧値"
        '
        'CheckBox2103
        '
        Me.CheckBox2103.Location = New System.Drawing.Point(316, 368)
        Me.CheckBox2103.Name = "CheckBox2103"
        Me.CheckBox2103.Size = New System.Drawing.Size(88, 20)
        Me.CheckBox2103.TabIndex = 38
        Me.CheckBox2103.Text = "便覧値"
        '
        'CheckBox2104
        '
        Me.CheckBox2104.Location = New System.Drawing.Point(316, 392)
        Me.CheckBox2104.Name = "CheckBox2104"
        Me.CheckBox2104.Size = New System.Drawing.Size(88, 20)
        Me.CheckBox2104.TabIndex = 39
        Me.CheckBox2104.Text = "便覧値"
        '
        'Label2112
        '
        Me.Label2112.Location = New System.Drawing.Point(408, 8)
        Me.Label2112.Name = "Label2112"
        Me.Label2112.Size = New System.Drawing.Size(208, 20)
        Me.Label2112.TabIndex = 40
        Me.Label2112.Text = "スクリーン位置 L0 (m)"
        '
        'TextBox2112
        '
        Me.TextBox2112.Location = New System.Drawing.Point(616, 8)
        Me.TextBox2112.Name = "TextBox2112"
        Me.TextBox2112.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2112.TabIndex = 41
        Me.TextBox2112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2113
        '
        Me.Label2113.Location = New System.Drawing.Point(408, 32)
        Me.Label2113.Name = "Label2113"
        Me.Label2113.Size = New System.Drawing.Size(208, 20)
        Me.Label2113.TabIndex = 42
        Me.Label2113.Text = "スクリーン長 L1 (m)"
        '
        'TextBox2113
        '
        Me.TextBox2113.Location = New System.Drawing.Point(616, 32)
        Me.TextBox2113.Name = "TextBox2113"
        Me.TextBox2113.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2113.TabIndex = 43
        Me.TextBox2113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2114
        '
        Me.Label2114.Location = New System.Drawing.Point(408, 80)
        Me.Label2114.Name = "Label2114"
        Me.Label2114.Size = New System.Drawing.Size(208, 20)
        Me.Label2114.TabIndex = 44
        Me.Label2114.Text = "スクリーン外径 D1 (m)"
        '
        'TextBox2114
        '
        Me.TextBox2114.Location = New System.Drawing.Point(616, 80)
        Me.TextBox2114.Name = "TextBox2114"
        Me.TextBox2114.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2114.TabIndex = 45
        Me.TextBox2114.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2115
        '
        Me.Label2115.Location = New System.Drawing.Point(408, 104)
        Me.Label2115.Name = "Label2115"
        Me.Label2115.Size = New System.Drawing.Size(208, 20)
        Me.Label2115.TabIndex = 46
        Me.Label2115.Text = "開口率 μ (%)"
        '
        'TextBox2115
        '
        Me.TextBox2115.Location = New System.Drawing.Point(616, 104)
        Me.TextBox2115.Name = "TextBox2115"
        Me.TextBox2115.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2115.TabIndex = 47
        Me.TextBox2115.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2116
        '
        Me.Label2116.Location = New System.Drawing.Point(408, 128)
        Me.Label2116.Name = "Label2116"
        Me.Label2116.Size = New System.Drawing.Size(208, 20)
        Me.Label2116.TabIndex = 48
        Me.Label2116.Text = "土砂の間隙率 P (%)"
        '
        'TextBox2116
        '
        Me.TextBox2116.Location = New System.Drawing.Point(616, 128)
        Me.TextBox2116.Name = "TextBox2116"
        Me.TextBox2116.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2116.TabIndex = 49
        Me.TextBox2116.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2117
        '
        Me.Label2117.Location = New System.Drawing.Point(408, 152)
        Me.Label2117.Name = "Label2117"
        Me.Label2117.Size = New System.Drawing.Size(208, 20)
        Me.Label2117.TabIndex = 50
        Me.Label2117.Text = "土砂の平均粒径 d (cm)"
        '
        'TextBox2117
        '
        Me.TextBox2117.Location = New System.Drawing.Point(616, 152)
        Me.TextBox2117.Name = "TextBox2117"
        Me.TextBox2117.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2117.TabIndex = 51
        Me.TextBox2117.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2125
        '
        Me.Label2125.Location = New System.Drawing.Point(408, 176)
        Me.Label2125.Name = "Label2125"
        Me.Label2125.Size = New System.Drawing.Size(208, 20)
        Me.Label2125.TabIndex = 52
        Me.Label2125.Text = "掃流限界流速 uc (m/sec)"
        '
        'TextBox2125
        '
        Me.TextBox2125.Location = New System.Drawing.Point(616, 176)
        Me.TextBox2125.Name = "TextBox2125"
        Me.TextBox2125.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2125.TabIndex = 53
        Me.TextBox2125.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2144
        '
        Me.Label2144.Location = New System.Drawing.Point(408, 224)
        Me.Label2144.Name = "Label2144"
        Me.Label2144.Size = New System.Drawing.Size(208, 20)
        Me.Label2144.TabIndex = 54
        Me.Label2144.Text = "砂溜り長 L2 (m)"
        '
        'TextBox2144
        '
        Me.TextBox2144.Location = New System.Drawing.Point(616, 224)
        Me.TextBox2144.Name = "TextBox2144"
        Me.TextBox2144.ReadOnly = True
        Me.TextBox2144.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2144.TabIndex = 55
        Me.TextBox2144.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2145
        '
        Me.Label2145.Location = New System.Drawing.Point(408, 248)
        Me.Label2145.Name = "Label2145"
        Me.Label2145.Size = New System.Drawing.Size(208, 20)
        Me.Label2145.TabIndex = 56
        Me.Label2145.Text = "流入面積 A (m2)"
        '
        'TextBox2145
        '
        Me.TextBox2145.Location = New System.Drawing.Point(616, 248)
        Me.TextBox2145.Name = "TextBox2145"
        Me.TextBox2145.ReadOnly = True
        Me.TextBox2145.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2145.TabIndex = 57
        Me.TextBox2145.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2146
        '
        Me.Label2146.Location = New System.Drawing.Point(408, 272)
        Me.Label2146.Name = "Label2146"
        Me.Label2146.Size = New System.Drawing.Size(208, 20)
        Me.Label2146.TabIndex = 58
        Me.Label2146.Text = "流入速度 V (m/sec)"
        '
        'TextBox2146
        '
        Me.TextBox2146.Location = New System.Drawing.Point(616, 272)
        Me.TextBox2146.Name = "TextBox2146"
        Me.TextBox2146.ReadOnly = True
        Me.TextBox2146.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2146.TabIndex = 59
        Me.TextBox2146.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2147
        '
        Me.Label2147.Location = New System.Drawing.Point(408, 296)
        Me.Label2147.Name = "Label2147"
        Me.Label2147.Size = New System.Drawing.Size(208, 20)
        Me.Label2147.TabIndex = 60
        Me.Label2147.Text = "流入速度の判定"
        '
        'TextBox2147
        '
        Me.TextBox2147.Location = New System.Drawing.Point(616, 296)
        Me.TextBox2147.Name = "TextBox2147"
        Me.TextBox2147.ReadOnly = True
        Me.TextBox2147.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2147.TabIndex = 61
        Me.TextBox2147.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2148
        '
        Me.Label2148.Location = New System.Drawing.Point(408, 320)
        Me.Label2148.Name = "Label2148"
        Me.Label2148.Size = New System.Drawing.Size(208, 20)
        Me.Label2148.TabIndex = 62
        Me.Label2148.Text = "可能揚水量 Qp (m3/min)"
        '
        'TextBox2148
        '
        Me.TextBox2148.Location = New System.Drawing.Point(616, 320)
        Me.TextBox2148.Name = "TextBox2148"
        Me.TextBox2148.ReadOnly = True
        Me.TextBox2148.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2148.TabIndex = 63
        Me.TextBox2148.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2149
        '
        Me.Label2149.Location = New System.Drawing.Point(408, 344)
        Me.Label2149.Name = "Label2149"
        Me.Label2149.Size = New System.Drawing.Size(208, 20)
        Me.Label2149.TabIndex = 64
        Me.Label2149.Text = "可能揚水量の判定"
        '
        'TextBox2149
        '
        Me.TextBox2149.Location = New System.Drawing.Point(616, 344)
        Me.TextBox2149.Name = "TextBox2149"
        Me.TextBox2149.ReadOnly = True
        Me.TextBox2149.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2149.TabIndex = 65
        Me.TextBox2149.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2150
        '
        Me.Label2150.Location = New System.Drawing.Point(408, 368)
        Me.Label2150.Name = "Label2150"
        Me.Label2150.Size = New System.Drawing.Size(208, 20)
        Me.Label2150.TabIndex = 66
        Me.Label2150.Text = "スクリーン上端からポンプ (m)"
        '
        'TextBox2150
        '
        Me.TextBox2150.Location = New System.Drawing.Point(616, 368)
        Me.TextBox2150.Name = "TextBox2150"
        Me.TextBox2150.ReadOnly = True
        Me.TextBox2150.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2150.TabIndex = 67
        Me.TextBox2150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2126
        '
        Me.Label2126.Location = New System.Drawing.Point(408, 56)
        Me.Label2126.Name = "Label2126"
        Me.Label2126.Size = New System.Drawing.Size(120, 20)
        Me.Label2126.TabIndex = 68
        Me.Label2126.Text = "スクリーンのタイプ"
        '
        'RadioButton2101
        '
        Me.RadioButton2101.Location = New System.Drawing.Point(528, 56)
        Me.RadioButton2101.Name = "RadioButton2101"
        Me.RadioButton2101.Size = New System.Drawing.Size(88, 20)
        Me.RadioButton2101.TabIndex = 69
        Me.RadioButton2101.Text = "スリット型"
        '
        'RadioButton2102
        '
        Me.RadioButton2102.Location = New System.Drawing.Point(616, 56)
        Me.RadioButton2102.Name = "RadioButton2102"
        Me.RadioButton2102.Size = New System.Drawing.Size(96, 20)
        Me.RadioButton2102.TabIndex = 70
        Me.RadioButton2102.Text = "ワイヤー型"
        '
        'CheckBox2105
        '
        Me.CheckBox2105.Location = New System.Drawing.Point(716, 176)
        Me.CheckBox2105.Name = "CheckBox2105"
        Me.CheckBox2105.Size = New System.Drawing.Size(96, 20)
        Me.CheckBox2105.TabIndex = 71
        Me.CheckBox2105.Text = "岩垣公式"
        '
        'Label2130
        '
        Me.Label2130.Location = New System.Drawing.Point(824, 8)
        Me.Label2130.Name = "Label2130"
        Me.Label2130.Size = New System.Drawing.Size(208, 20)
        Me.Label2130.TabIndex = 72
        Me.Label2130.Text = "管内流速 V (m/sec)"
        '
        'TextBox2130
        '
        Me.TextBox2130.Location = New System.Drawing.Point(1032, 8)
        Me.TextBox2130.Name = "TextBox2130"
        Me.TextBox2130.ReadOnly = True
        Me.TextBox2130.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2130.TabIndex = 73
        Me.TextBox2130.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2131
        '
        Me.Label2131.Location = New System.Drawing.Point(824, 32)
        Me.Label2131.Name = "Label2131"
        Me.Label2131.Size = New System.Drawing.Size(208, 20)
        Me.Label2131.TabIndex = 74
        Me.Label2131.Text = "損失水頭 hf0 (m)"
        '
        'TextBox2131
        '
        Me.TextBox2131.Location = New System.Drawing.Point(1032, 32)
        Me.TextBox2131.Name = "TextBox2131"
        Me.TextBox2131.ReadOnly = True
        Me.TextBox2131.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2131.TabIndex = 75
        Me.TextBox2131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2132
        '
        Me.Label2132.Location = New System.Drawing.Point(824, 56)
        Me.Label2132.Name = "Label2132"
        Me.Label2132.Size = New System.Drawing.Size(208, 20)
        Me.Label2132.TabIndex = 76
        Me.Label2132.Text = "損失水頭 hf1 (m)"
        '
        'TextBox2132
        '
        Me.TextBox2132.Location = New System.Drawing.Point(1032, 56)
        Me.TextBox2132.Name = "TextBox2132"
        Me.TextBox2132.ReadOnly = True
        Me.TextBox2132.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2132.TabIndex = 77
        Me.TextBox2132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2133
        '
        Me.Label2133.Location = New System.Drawing.Point(824, 80)
        Me.Label2133.Name = "Label2133"
        Me.Label2133.Size = New System.Drawing.Size(208, 20)
        Me.Label2133.TabIndex = 78
        Me.Label2133.Text = "損失水頭 hf2 (m)"
        '
        'TextBox2133
        '
        Me.TextBox2133.Location = New System.Drawing.Point(1032, 80)
        Me.TextBox2133.Name = "TextBox2133"
        Me.TextBox2133.ReadOnly = True
        Me.TextBox2133.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2133.TabIndex = 79
        Me.TextBox2133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2134
        '
        Me.Label2134.Location = New System.Drawing.Point(824, 104)
        Me.Label2134.Name = "Label2134"
        Me.Label2134.Size = New System.Drawing.Size(208, 20)
        Me.Label2134.TabIndex = 80
        Me.Label2134.Text = "損失水頭 hf3 (m)"
        '
        'TextBox2134
        '
        Me.TextBox2134.Location = New System.Drawing.Point(1032, 104)
        Me.TextBox2134.Name = "TextBox2134"
        Me.TextBox2134.ReadOnly = True
        Me.TextBox2134.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2134.TabIndex = 81
        Me.TextBox2134.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2135
        '
        Me.Label2135.Location = New System.Drawing.Point(824, 128)
        Me.Label2135.Name = "Label2135"
        Me.Label2135.Size = New System.Drawing.Size(208, 20)
        Me.Label2135.TabIndex = 82
        Me.Label2135.Text = "損失水頭 hf4 (m)"
        '
        'TextBox2135
        '
        Me.TextBox2135.Location = New System.Drawing.Point(1032, 128)
        Me.TextBox2135.Name = "TextBox2135"
        Me.TextBox2135.ReadOnly = True
        Me.TextBox2135.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2135.TabIndex = 83
        Me.TextBox2135.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2136
        '
        Me.Label2136.Location = New System.Drawing.Point(824, 152)
        Me.Label2136.Name = "Label2136"
        Me.Label2136.Size = New System.Drawing.Size(208, 20)
        Me.Label2136.TabIndex = 84
        Me.Label2136.Text = "損失水頭 Hf0 (m)"
        '
        'TextBox2136
        '
        Me.TextBox2136.Location = New System.Drawing.Point(1032, 152)
        Me.TextBox2136.Name = "TextBox2136"
        Me.TextBox2136.ReadOnly = True
        Me.TextBox2136.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2136.TabIndex = 85
        Me.TextBox2136.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2137
        '
        Me.Label2137.Location = New System.Drawing.Point(824, 176)
        Me.Label2137.Name = "Label2137"
        Me.Label2137.Size = New System.Drawing.Size(208, 20)
        Me.Label2137.TabIndex = 86
        Me.Label2137.Text = "損失水頭 Hf1 (m)"
        '
        'TextBox2137
        '
        Me.TextBox2137.Location = New System.Drawing.Point(1032, 176)
        Me.TextBox2137.Name = "TextBox2137"
        Me.TextBox2137.ReadOnly = True
        Me.TextBox2137.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2137.TabIndex = 87
        Me.TextBox2137.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2138
        '
        Me.Label2138.Location = New System.Drawing.Point(824, 200)
        Me.Label2138.Name = "Label2138"
        Me.Label2138.Size = New System.Drawing.Size(208, 20)
        Me.Label2138.TabIndex = 88
        Me.Label2138.Text = "損失水頭 Hf2 (m)"
        '
        'TextBox2138
        '
        Me.TextBox2138.Location = New System.Drawing.Point(1032, 200)
        Me.TextBox2138.Name = "TextBox2138"
        Me.TextBox2138.ReadOnly = True
        Me.TextBox2138.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2138.TabIndex = 89
        Me.TextBox2138.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2139
        '
        Me.Label2139.Location = New System.Drawing.Point(824, 224)
        Me.Label2139.Name = "Label2139"
        Me.Label2139.Size = New System.Drawing.Size(208, 20)
        Me.Label2139.TabIndex = 90
        Me.Label2139.Text = "損失水頭 Hf3 (m)"
        '
        'TextBox2139
        '
        Me.TextBox2139.Location = New System.Drawing.Point(1032, 224)
        Me.TextBox2139.Name = "TextBox2139"
        Me.TextBox2139.ReadOnly = True
        Me.TextBox2139.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2139.TabIndex = 91
        Me.TextBox2139.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2140
        '
        Me.Label2140.Location = New System.Drawing.Point(824, 248)
        Me.Label2140.Name = "Label2140"
        Me.Label2140.Size = New System.Drawing.Size(208, 20)
        Me.Label2140.TabIndex = 92
        Me.Label2140.Text = "損失水頭 Hf4 (m)"
        '
        'TextBox2140
        '
        Me.TextBox2140.Location = New System.Drawing.Point(1032, 248)
        Me.TextBox2140.Name = "TextBox2140"
        Me.TextBox2140.ReadOnly = True
        Me.TextBox2140.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2140.TabIndex = 93
        Me.TextBox2140.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2141
        '
        Me.Label2141.Location = New System.Drawing.Point(824, 272)
        Me.Label2141.Name = "Label2141"
        Me.Label2141.Size = New System.Drawing.Size(208, 20)
        Me.Label2141.TabIndex = 94
        Me.Label2141.Text = "損失水頭 ΣHf (m)"
        '
        'TextBox2141
        '
        Me.TextBox2141.Location = New System.Drawing.Point(1032, 272)
        Me.TextBox2141.Name = "TextBox2141"
        Me.TextBox2141.ReadOnly = True
        Me.TextBox2141.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2141.TabIndex = 95
        Me.TextBox2141.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2142
        '
        Me.Label2142.Location = New System.Drawing.Point(824, 296)
        Me.Label2142.Name = "Label2142"
        Me.Label2142.Size = New System.Drawing.Size(208, 20)
        Me.Label2142.TabIndex = 96
        Me.Label2142.Text = "揚排水管路の揚程 H (m)"
        '
        'TextBox2142
        '
        Me.TextBox2142.Location = New System.Drawing.Point(1032, 296)
        Me.TextBox2142.Name = "TextBox2142"
        Me.TextBox2142.ReadOnly = True
        Me.TextBox2142.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2142.TabIndex = 97
        Me.TextBox2142.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2143
        '
        Me.Label2143.Location = New System.Drawing.Point(824, 320)
        Me.Label2143.Name = "Label2143"
        Me.Label2143.Size = New System.Drawing.Size(208, 20)
        Me.Label2143.TabIndex = 98
        Me.Label2143.Text = "揚程の判定"
        '
        'TextBox2143
        '
        Me.TextBox2143.Location = New System.Drawing.Point(1032, 320)
        Me.TextBox2143.Name = "TextBox2143"
        Me.TextBox2143.ReadOnly = True
        Me.TextBox2143.Size = New System.Drawing.Size(96, 20)
        Me.TextBox2143.TabIndex = 99
        Me.TextBox2143.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2103
        '
        Me.Button2103.Location = New System.Drawing.Point(824, 448)
        Me.Button2103.Name = "Button2103"
        Me.Button2103.Size = New System.Drawing.Size(96, 28)
        Me.Button2103.TabIndex = 100
        Me.Button2103.Text = "計算処理"
        '
        'Button2101
        '
        Me.Button2101.Location = New System.Drawing.Point(928, 448)
        Me.Button2101.Name = "Button2101"
        Me.Button2101.Size = New System.Drawing.Size(96, 28)
        Me.Button2101.TabIndex = 101
        Me.Button2101.Text = "OK"
        '
        'Button2102
        '
        Me.Button2102.Location = New System.Drawing.Point(1032, 448)
        Me.Button2102.Name = "Button2102"
        Me.Button2102.Size = New System.Drawing.Size(96, 28)
        Me.Button2102.TabIndex = 102
        Me.Button2102.Text = "キャンセル"
        '
        'Form21
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(1144, 488)
        Me.Controls.Add(Me.Button2102)
        Me.Controls.Add(Me.Button2101)
        Me.Controls.Add(Me.Button2103)
        Me.Controls.Add(Me.TextBox2143)
        Me.Controls.Add(Me.Label2143)
        Me.Controls.Add(Me.TextBox2142)
        Me.Controls.Add(Me.Label2142)
        Me.Controls.Add(Me.TextBox2141)
        Me.Controls.Add(Me.Label2141)
        Me.Controls.Add(Me.TextBox2140)
        Me.Controls.Add(Me.Label2140)
        Me.Controls.Add(Me.TextBox2139)
        Me.Controls.Add(Me.Label2139)
        Me.Controls.Add(Me.TextBox2138)
        Me.Controls.Add(Me.Label2138)
        Me.Controls.Add(Me.TextBox2137)
        Me.Controls.Add(Me.Label2137)
        Me.Controls.Add(Me.TextBox2136)
        Me.Controls.Add(Me.Label2136)
        Me.Controls.Add(Me.TextBox2135)
        Me.Controls.Add(Me.Label2135)
        Me.Controls.Add(Me.TextBox2134)
        Me.Controls.Add(Me.Label2134)
        Me.Controls.Add(Me.TextBox2133)
        Me.Controls.Add(Me.Label2133)
        Me.Controls.Add(Me.TextBox2132)
        Me.Controls.Add(Me.Label2132)
        Me.Controls.Add(Me.TextBox2131)
        Me.Controls.Add(Me.Label2131)
        Me.Controls.Add(Me.TextBox2130)
        Me.Controls.Add(Me.Label2130)
        Me.Controls.Add(Me.CheckBox2105)
        Me.Controls.Add(Me.RadioButton2102)
        Me.Controls.Add(Me.RadioButton2101)
        Me.Controls.Add(Me.Label2126)
        Me.Controls.Add(Me.TextBox2150)
        Me.Controls.Add(Me.Label2150)
        Me.Controls.Add(Me.TextBox2149)
        Me.Controls.Add(Me.Label2149)
        Me.Controls.Add(Me.TextBox2148)
        Me.Controls.Add(Me.Label2148)
        Me.Controls.Add(Me.TextBox2147)
        Me.Controls.Add(Me.Label2147)
        Me.Controls.Add(Me.TextBox2146)
        Me.Controls.Add(Me.Label2146)
        Me.Controls.Add(Me.TextBox2145)
        Me.Controls.Add(Me.Label2145)
        Me.Controls.Add(Me.TextBox2144)
        Me.Controls.Add(Me.Label2144)
        Me.Controls.Add(Me.TextBox2125)
        Me.Controls.Add(Me.Label2125)
        Me.Controls.Add(Me.TextBox2117)
        Me.Controls.Add(Me.Label2117)
        Me.Controls.Add(Me.TextBox2116)
        Me.Controls.Add(Me.Label2116)
        Me.Controls.Add(Me.TextBox2115)
        Me.Controls.Add(Me.Label2115)
        Me.Controls.Add(Me.TextBox2114)
        Me.Controls.Add(Me.Label2114)
        Me.Controls.Add(Me.TextBox2113)
        Me.Controls.Add(Me.Label2113)
        Me.Controls.Add(Me.TextBox2112)
        Me.Controls.Add(Me.Label2112)
        Me.Controls.Add(Me.CheckBox2104)
        Me.Controls.Add(Me.CheckBox2103)
        Me.Controls.Add(Me.CheckBox2102)
        Me.Controls.Add(Me.CheckBox2101)
        Me.Controls.Add(Me.TextBox2124)
        Me.Controls.Add(Me.Label2124)
        Me.Controls.Add(Me.TextBox2123)
        Me.Controls.Add(Me.Label2123)
        Me.Controls.Add(Me.TextBox2122)
        Me.Controls.Add(Me.Label2122)
        Me.Controls.Add(Me.TextBox2121)
        Me.Controls.Add(Me.Label2121)
        Me.Controls.Add(Me.TextBox2120)
        Me.Controls.Add(Me.Label2120)
        Me.Controls.Add(Me.TextBox2119)
        Me.Controls.Add(Me.Label2119)
        Me.Controls.Add(Me.TextBox2118)
        Me.Controls.Add(Me.Label2118)
        Me.Controls.Add(Me.TextBox2111)
        Me.Controls.Add(Me.Label2111)
        Me.Controls.Add(Me.TextBox2110)
        Me.Controls.Add(Me.Label2110)
        Me.Controls.Add(Me.TextBox2109)
        Me.Controls.Add(Me.Label2109)
        Me.Controls.Add(Me.TextBox2108)
        Me.Controls.Add(Me.Label2108)
        Me.Controls.Add(Me.TextBox2107)
        Me.Controls.Add(Me.Label2107)
        Me.Controls.Add(Me.TextBox2106)
        Me.Controls.Add(Me.Label2106)
        Me.Controls.Add(Me.TextBox2105)
        Me.Controls.Add(Me.Label2105)
        Me.Controls.Add(Me.TextBox2104)
        Me.Controls.Add(Me.Label2104)
        Me.Controls.Add(Me.TextBox2103)
        Me.Controls.Add(Me.Label2103)
        Me.Controls.Add(Me.TextBox2102)
        Me.Controls.Add(Me.Label2102)
        Me.Controls.Add(Me.TextBox2101)
        Me.Controls.Add(Me.Label2101)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Form21"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設備の設計"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
