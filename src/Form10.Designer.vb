<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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

    Friend WithEvents TabControl1001 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1001 As System.Windows.Forms.TabPage
    Friend WithEvents Label1001 As System.Windows.Forms.Label
    Friend WithEvents TextBox1001 As System.Windows.Forms.TextBox
    Friend WithEvents Label1002 As System.Windows.Forms.Label
    Friend WithEvents TextBox1002 As System.Windows.Forms.TextBox
    Friend WithEvents Label1003 As System.Windows.Forms.Label
    Friend WithEvents TextBox1003 As System.Windows.Forms.TextBox
    Friend WithEvents Label1004 As System.Windows.Forms.Label
    Friend WithEvents TextBox1004 As System.Windows.Forms.TextBox
    Friend WithEvents Label1005 As System.Windows.Forms.Label
    Friend WithEvents TextBox1005 As System.Windows.Forms.TextBox
    Friend WithEvents Label1006 As System.Windows.Forms.Label
    Friend WithEvents TextBox1006 As System.Windows.Forms.TextBox
    Friend WithEvents Label1007 As System.Windows.Forms.Label
    Friend WithEvents TextBox1007 As System.Windows.Forms.TextBox
    Friend WithEvents Label1008 As System.Windows.Forms.Label
    Friend WithEvents TextBox1008 As System.Windows.Forms.TextBox
    Friend WithEvents Label1009 As System.Windows.Forms.Label
    Friend WithEvents TextBox1009 As System.Windows.Forms.TextBox
    Friend WithEvents Label1010 As System.Windows.Forms.Label
    Friend WithEvents TextBox1010 As System.Windows.Forms.TextBox
    Friend WithEvents ListView1001 As System.Windows.Forms.ListView
    Friend WithEvents TabPage1002 As System.Windows.Forms.TabPage
    Friend WithEvents Label1011 As System.Windows.Forms.Label
    Friend WithEvents TextBox1011 As System.Windows.Forms.TextBox
    Friend WithEvents Label1012 As System.Windows.Forms.Label
    Friend WithEvents TextBox1012 As System.Windows.Forms.TextBox
    Friend WithEvents Label1013 As System.Windows.Forms.Label
    Friend WithEvents TextBox1013 As System.Windows.Forms.TextBox
    Friend WithEvents Label1014 As System.Windows.Forms.Label
    Friend WithEvents TextBox1014 As System.Windows.Forms.TextBox
    Friend WithEvents Label1015 As System.Windows.Forms.Label
    Friend WithEvents TextBox1015 As System.Windows.Forms.TextBox
    Friend WithEvents Label1016 As System.Windows.Forms.Label
    Friend WithEvents TextBox1016 As System.Windows.Forms.TextBox
    Friend WithEvents Label1017 As System.Windows.Forms.Label
    Friend WithEvents TextBox1017 As System.Windows.Forms.TextBox
    Friend WithEvents Label1018 As System.Windows.Forms.Label
    Friend WithEvents TextBox1018 As System.Windows.Forms.TextBox
    Friend WithEvents Label1019 As System.Windows.Forms.Label
    Friend WithEvents TextBox1019 As System.Windows.Forms.TextBox
    Friend WithEvents Label1020 As System.Windows.Forms.Label
    Friend WithEvents TextBox1020 As System.Windows.Forms.TextBox
    Friend WithEvents ListView1002 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1001 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1002 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1003 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1004 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1005 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1006 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1001 As System.Windows.Forms.Button
    Friend WithEvents Button1002 As System.Windows.Forms.Button
    Friend WithEvents Button1003 As System.Windows.Forms.Button
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1001 = New System.Windows.Forms.TabControl
        Me.TabPage1001 = New System.Windows.Forms.TabPage
        Me.Label1001 = New System.Windows.Forms.Label
        Me.TextBox1001 = New System.Windows.Forms.TextBox
        Me.Label1002 = New System.Windows.Forms.Label
        Me.TextBox1002 = New System.Windows.Forms.TextBox
        Me.Label1003 = New System.Windows.Forms.Label
        Me.TextBox1003 = New System.Windows.Forms.TextBox
        Me.Label1004 = New System.Windows.Forms.Label
        Me.TextBox1004 = New System.Windows.Forms.TextBox
        Me.Label1005 = New System.Windows.Forms.Label
        Me.TextBox1005 = New System.Windows.Forms.TextBox
        Me.Label1006 = New System.Windows.Forms.Label
        Me.TextBox1006 = New System.Windows.Forms.TextBox
        Me.Label1007 = New System.Windows.Forms.Label
        Me.TextBox1007 = New System.Windows.Forms.TextBox
        Me.Label1008 = New System.Windows.Forms.Label
        Me.TextBox1008 = New System.Windows.Forms.TextBox
        Me.Label1009 = New System.Windows.Forms.Label
        Me.TextBox1009 = New System.Windows.Forms.TextBox
        Me.Label1010 = New System.Windows.Forms.Label
        Me.TextBox1010 = New System.Windows.Forms.TextBox
        Me.ListView1001 = New System.Windows.Forms.ListView
        Me.TabPage1002 = New System.Windows.Forms.TabPage
        Me.Label1011 = New System.Windows.Forms.Label
        Me.TextBox1011 = New System.Windows.Forms.TextBox
        Me.Label1012 = New System.Windows.Forms.Label
        Me.TextBox1012 = New System.Windows.Forms.TextBox
        Me.Label1013 = New System.Windows.Forms.Label
        Me.TextBox1013 = New System.Windows.Forms.TextBox
        Me.Label1014 = New System.Windows.Forms.Label
        Me.TextBox1014 = New System.Windows.Forms.TextBox
        Me.Label1015 = New System.Windows.Forms.Label
        Me.TextBox1015 = New System.Windows.Forms.TextBox
        Me.Label1016 = New System.Windows.Forms.Label
        Me.TextBox1016 = New System.Windows.Forms.TextBox
        Me.Label1017 = New System.Windows.Forms.Label
        Me.TextBox1017 = New System.Windows.Forms.TextBox
        Me.Label1018 = New System.Windows.Forms.Label
        Me.TextBox1018 = New System.Windows.Forms.TextBox
        Me.Label1019 = New System.Windows.Forms.Label
        Me.TextBox1019 = New System.Windows.Forms.TextBox
        Me.Label1020 = New System.Windows.Forms.Label
        Me.TextBox1020 = New System.Windows.Forms.TextBox
        Me.ListView1002 = New System.Windows.Forms.ListView
        Me.ColumnHeader1001 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1002 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1003 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1004 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1005 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1006 = New System.Windows.Forms.ColumnHeader
        Me.Button1001 = New System.Windows.Forms.Button
        Me.Button1002 = New System.Windows.Forms.Button
        Me.Button1003 = New System.Windows.Forms.Button
        Me.TabControl1001.SuspendLayout()
        Me.TabPage1001.SuspendLayout()
        Me.TabPage1002.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1001
        '
        Me.TabControl1001.Controls.Add(Me.TabPage1001)
        Me.TabControl1001.Controls.Add(Me.TabPage1002)
        Me.TabControl1001.Location = New System.Drawing.Point(8, 48)
        Me.TabControl1001.Name = "TabControl1001"
        Me.TabControl1001.SelectedIndex = 0
        Me.TabControl1001.Size = New System.Drawing.Size(656, 464)
        Me.TabControl1001.TabIndex = 0
        '
        'TabPage1001
        '
        Me.TabPage1001.Controls.Add(Me.Label1001)
        Me.TabPage1001.Controls.Add(Me.TextBox1001)
        Me.TabPage1001.Controls.Add(Me.Label1002)
        Me.TabPage1001.Controls.Add(Me.TextBox1002)
        Me.TabPage1001.Controls.Add(Me.Label1003)
        Me.TabPage1001.Controls.Add(Me.TextBox1003)
        Me.TabPage1001.Controls.Add(Me.Label1004)
        Me.TabPage1001.Controls.Add(Me.TextBox1004)
        Me.TabPage1001.Controls.Add(Me.Label1005)
        Me.TabPage1001.Controls.Add(Me.TextBox1005)
        Me.TabPage1001.Controls.Add(Me.Label1006)
        Me.TabPage1001.Controls.Add(Me.TextBox1006)
        Me.TabPage1001.Controls.Add(Me.Label1007)
        Me.TabPage1001.Controls.Add(Me.TextBox1007)
        Me.TabPage1001.Controls.Add(Me.Label1008)
        Me.TabPage1001.Controls.Add(Me.TextBox1008)
        Me.TabPage1001.Controls.Add(Me.Label1009)
        Me.TabPage1001.Controls.Add(Me.TextBox1009)
        Me.TabPage1001.Controls.Add(Me.Label1010)
        Me.TabPage1001.Controls.Add(Me.TextBox1010)
        Me.TabPage1001.Controls.Add(Me.ListView1001)
        Me.TabPage1001.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1001.Name = "TabPage1001"
        Me.TabPage1001.Size = New System.Drawing.Size(648, 438)
        Me.TabPage1001.TabIndex = 0
        Me.TabPage1001.Text = "定常状態"
        '
        'Label1001
        '
        Me.Label1001.Location = New System.Drawing.Point(8, 16)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(256, 24)
        Me.Label1001.Text = "影響半径   R (m)"
        '
        'TextBox1001
        '
        Me.TextBox1001.Location = New System.Drawing.Point(264, 16)
        Me.TextBox1001.Name = "TextBox1001"
        Me.TextBox1001.ReadOnly = True
        Me.TextBox1001.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1001.TabIndex = 0
        Me.TextBox1001.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1002
        '
        Me.Label1002.Location = New System.Drawing.Point(8, 48)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(256, 24)
        Me.Label1002.Text = "仮想井戸半径   r (m)"
        '
        'TextBox1002
        '
        Me.TextBox1002.Location = New System.Drawing.Point(264, 48)
        Me.TextBox1002.Name = "TextBox1002"
        Me.TextBox1002.ReadOnly = True
        Me.TextBox1002.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1002.TabIndex = 1
        Me.TextBox1002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1003
        '
        Me.Label1003.Location = New System.Drawing.Point(8, 80)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(256, 24)
        Me.Label1003.Text = "初期水位から帯水層下端までの深さ   H (m)"
        '
        'TextBox1003
        '
        Me.TextBox1003.Location = New System.Drawing.Point(264, 80)
        Me.TextBox1003.Name = "TextBox1003"
        Me.TextBox1003.ReadOnly = True
        Me.TextBox1003.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1003.TabIndex = 2
        Me.TextBox1003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1004
        '
        Me.Label1004.Location = New System.Drawing.Point(8, 112)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(256, 24)
        Me.Label1004.Text = "計画水位低下量   S (m)"
        '
        'TextBox1004
        '
        Me.TextBox1004.Location = New System.Drawing.Point(264, 112)
        Me.TextBox1004.Name = "TextBox1004"
        Me.TextBox1004.ReadOnly = True
        Me.TextBox1004.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1004.TabIndex = 3
        Me.TextBox1004.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1005
        '
        Me.Label1005.Location = New System.Drawing.Point(8, 144)
        Me.Label1005.Name = "Label1005"
        Me.Label1005.Size = New System.Drawing.Size(256, 24)
        Me.Label1005.Text = "計算水位低下量   SD (m)"
        '
        'TextBox1005
        '
        Me.TextBox1005.Location = New System.Drawing.Point(264, 144)
        Me.TextBox1005.Name = "TextBox1005"
        Me.TextBox1005.ReadOnly = True
        Me.TextBox1005.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1005.TabIndex = 4
        Me.TextBox1005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1006
        '
        Me.Label1006.Location = New System.Drawing.Point(8, 176)
        Me.Label1006.Name = "Label1006"
        Me.Label1006.Size = New System.Drawing.Size(256, 24)
        Me.Label1006.Text = "必要な総揚水量   Qb (m3/min)"
        '
        'TextBox1006
        '
        Me.TextBox1006.Location = New System.Drawing.Point(264, 176)
        Me.TextBox1006.Name = "TextBox1006"
        Me.TextBox1006.ReadOnly = True
        Me.TextBox1006.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1006.TabIndex = 5
        Me.TextBox1006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1007
        '
        Me.Label1007.Location = New System.Drawing.Point(8, 208)
        Me.Label1007.Name = "Label1007"
        Me.Label1007.Size = New System.Drawing.Size(256, 24)
        Me.Label1007.Text = "ウエル１本の必要揚水量   qb (m3/min)"
        '
        'TextBox1007
        '
        Me.TextBox1007.Location = New System.Drawing.Point(264, 208)
        Me.TextBox1007.Name = "TextBox1007"
        Me.TextBox1007.ReadOnly = True
        Me.TextBox1007.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1007.TabIndex = 6
        Me.TextBox1007.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1008
        '
        Me.Label1008.Location = New System.Drawing.Point(8, 240)
        Me.Label1008.Name = "Label1008"
        Me.Label1008.Size = New System.Drawing.Size(256, 24)
        Me.Label1008.Text = "井戸関数   W(u)"
        '
        'TextBox1008
        '
        Me.TextBox1008.Location = New System.Drawing.Point(264, 240)
        Me.TextBox1008.Name = "TextBox1008"
        Me.TextBox1008.ReadOnly = True
        Me.TextBox1008.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1008.TabIndex = 7
        Me.TextBox1008.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1009
        '
        Me.Label1009.Location = New System.Drawing.Point(8, 272)
        Me.Label1009.Name = "Label1009"
        Me.Label1009.Size = New System.Drawing.Size(256, 24)
        Me.Label1009.Text = "W(u)に対する変数   u"
        '
        'TextBox1009
        '
        Me.TextBox1009.Location = New System.Drawing.Point(264, 272)
        Me.TextBox1009.Name = "TextBox1009"
        Me.TextBox1009.ReadOnly = True
        Me.TextBox1009.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1009.TabIndex = 8
        Me.TextBox1009.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1010
        '
        Me.Label1010.Location = New System.Drawing.Point(8, 304)
        Me.Label1010.Name = "Label1010"
        Me.Label1010.Size = New System.Drawing.Size(256, 24)
        Me.Label1010.Text = "水位低下時間   t (min)"
        '
        'TextBox1010
        '
        Me.TextBox1010.Location = New System.Drawing.Point(264, 304)
        Me.TextBox1010.Name = "TextBox1010"
        Me.TextBox1010.ReadOnly = True
        Me.TextBox1010.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1010.TabIndex = 9
        Me.TextBox1010.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListView1001
        '
        Me.ListView1001.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1001, Me.ColumnHeader1002, Me.ColumnHeader1003})
        Me.ListView1001.FullRowSelect = True
        Me.ListView1001.GridLines = True
        Me.ListView1001.Location = New System.Drawing.Point(384, 16)
        Me.ListView1001.Name = "ListView1001"
        Me.ListView1001.Size = New System.Drawing.Size(256, 408)
        Me.ListView1001.TabIndex = 10
        Me.ListView1001.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1001
        '
        Me.ColumnHeader1001.Text = "番号"
        Me.ColumnHeader1001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1001.Width = 40
        '
        'ColumnHeader1002
        '
        Me.ColumnHeader1002.Text = "距離Ｘ(m)"
        Me.ColumnHeader1002.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader1002.Width = 96
        '
        'ColumnHeader1003
        '
        Me.ColumnHeader1003.Text = "水位低下量Ｓｘ(m)"
        Me.ColumnHeader1003.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader1003.Width = 96
        '
        'TabPage1002
        '
        Me.TabPage1002.Controls.Add(Me.Label1011)
        Me.TabPage1002.Controls.Add(Me.TextBox1011)
        Me.TabPage1002.Controls.Add(Me.Label1012)
        Me.TabPage1002.Controls.Add(Me.TextBox1012)
        Me.TabPage1002.Controls.Add(Me.Label1013)
        Me.TabPage1002.Controls.Add(Me.TextBox1013)
        Me.TabPage1002.Controls.Add(Me.Label1014)
        Me.TabPage1002.Controls.Add(Me.TextBox1014)
        Me.TabPage1002.Controls.Add(Me.Label1015)
        Me.TabPage1002.Controls.Add(Me.TextBox1015)
        Me.TabPage1002.Controls.Add(Me.Label1016)
        Me.TabPage1002.Controls.Add(Me.TextBox1016)
        Me.TabPage1002.Controls.Add(Me.Label1017)
        Me.TabPage1002.Controls.Add(Me.TextBox1017)
        Me.TabPage1002.Controls.Add(Me.Label1018)
        Me.TabPage1002.Controls.Add(Me.TextBox1018)
        Me.TabPage1002.Controls.Add(Me.Label1019)
        Me.TabPage1002.Controls.Add(Me.TextBox1019)
        Me.TabPage1002.Controls.Add(Me.Label1020)
        Me.TabPage1002.Controls.Add(Me.TextBox1020)
        Me.TabPage1002.Controls.Add(Me.ListView1002)
        Me.TabPage1002.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1002.Name = "TabPage1002"
        Me.TabPage1002.Size = New System.Drawing.Size(648, 438)
        Me.TabPage1002.TabIndex = 1
        Me.TabPage1002.Text = "非定常状態"
        '
        'Label1011
        '
        Me.Label1011.Location = New System.Drawing.Point(8, 16)
        Me.Label1011.Name = "Label1011"
        Me.Label1011.Size = New System.Drawing.Size(256, 24)
        Me.Label1011.Text = "影響半径   R (m)"
        '
        'TextBox1011
        '
        Me.TextBox1011.Location = New System.Drawing.Point(264, 16)
        Me.TextBox1011.Name = "TextBox1011"
        Me.TextBox1011.ReadOnly = True
        Me.TextBox1011.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1011.TabIndex = 0
        Me.TextBox1011.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1012
        '
        Me.Label1012.Location = New System.Drawing.Point(8, 48)
        Me.Label1012.Name = "Label1012"
        Me.Label1012.Size = New System.Drawing.Size(256, 24)
        Me.Label1012.Text = "仮想井戸半径   r (m)"
        '
        'TextBox1012
        '
        Me.TextBox1012.Location = New System.Drawing.Point(264, 48)
        Me.TextBox1012.Name = "TextBox1012"
        Me.TextBox1012.ReadOnly = True
        Me.TextBox1012.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1012.TabIndex = 1
        Me.TextBox1012.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1013
        '
        Me.Label1013.Location = New System.Drawing.Point(8, 80)
        Me.Label1013.Name = "Label1013"
        Me.Label1013.Size = New System.Drawing.Size(256, 24)
        Me.Label1013.Text = "初期水位から帯水層下端までの深さ   H (m)"
        '
        'TextBox1013
        '
        Me.TextBox1013.Location = New System.Drawing.Point(264, 80)
        Me.TextBox1013.Name = "TextBox1013"
        Me.TextBox1013.ReadOnly = True
        Me.TextBox1013.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1013.TabIndex = 2
        Me.TextBox1013.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1014
        '
        Me.Label1014.Location = New System.Drawing.Point(8, 112)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(256, 24)
        Me.Label1014.Text = "計画水位低下量   S (m)"
        '
        'TextBox1014
        '
        Me.TextBox1014.Location = New System.Drawing.Point(264, 112)
        Me.TextBox1014.Name = "TextBox1014"
        Me.TextBox1014.ReadOnly = True
        Me.TextBox1014.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1014.TabIndex = 3
        Me.TextBox1014.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1015
        '
        Me.Label1015.Location = New System.Drawing.Point(8, 144)
        Me.Label1015.Name = "Label1015"
        Me.Label1015.Size = New System.Drawing.Size(256, 24)
        Me.Label1015.Text = "計算水位低下量   SD (m)"
        '
        'TextBox1015
        '
        Me.TextBox1015.Location = New System.Drawing.Point(264, 144)
        Me.TextBox1015.Name = "TextBox1015"
        Me.TextBox1015.ReadOnly = True
        Me.TextBox1015.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1015.TabIndex = 4
        Me.TextBox1015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1016
        '
        Me.Label1016.Location = New System.Drawing.Point(8, 176)
        Me.Label1016.Name = "Label1016"
        Me.Label1016.Size = New System.Drawing.Size(256, 24)
        Me.Label1016.Text = "必要な総揚水量   ΣQbi (m3/min)"
        '
        'TextBox1016
        '
        Me.TextBox1016.Location = New System.Drawing.Point(264, 176)
        Me.TextBox1016.Name = "TextBox1016"
        Me.TextBox1016.ReadOnly = True
        Me.TextBox1016.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1016.TabIndex = 5
        Me.TextBox1016.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1017
        '
        Me.Label1017.Location = New System.Drawing.Point(8, 208)
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Size = New System.Drawing.Size(256, 24)
        Me.Label1017.Text = "ウエル１本の必要揚水量   qb (m3/min)"
        '
        'TextBox1017
        '
        Me.TextBox1017.Location = New System.Drawing.Point(264, 208)
        Me.TextBox1017.Name = "TextBox1017"
        Me.TextBox1017.ReadOnly = True
        Me.TextBox1017.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1017.TabIndex = 6
        Me.TextBox1017.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1018
        '
        Me.Label1018.Location = New System.Drawing.Point(8, 240)
        Me.Label1018.Name = "Label1018"
        Me.Label1018.Size = New System.Drawing.Size(256, 24)
        Me.Label1018.Text = "井戸関数   W(u)"
        '
        'TextBox1018
        '
        Me.TextBox1018.Location = New System.Drawing.Point(264, 240)
        Me.TextBox1018.Name = "TextBox1018"
        Me.TextBox1018.ReadOnly = True
        Me.TextBox1018.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1018.TabIndex = 7
        Me.TextBox1018.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1019
        '
        Me.Label1019.Location = New System.Drawing.Point(8, 272)
        Me.Label1019.Name = "Label1019"
        Me.Label1019.Size = New System.Drawing.Size(256, 24)
        Me.Label1019.Text = "W(u)に対する変数   u"
        '
        'TextBox1019
        '
        Me.TextBox1019.Location = New System.Drawing.Point(264, 272)
        Me.TextBox1019.Name = "TextBox1019"
        Me.TextBox1019.ReadOnly = True
        Me.TextBox1019.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1019.TabIndex = 8
        Me.TextBox1019.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1020
        '
        Me.Label1020.Location = New System.Drawing.Point(8, 304)
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Size = New System.Drawing.Size(256, 24)
        Me.Label1020.Text = "水位低下時間   t (min)"
        '
        'TextBox1020
        '
        Me.TextBox1020.Location = New System.Drawing.Point(264, 304)
        Me.TextBox1020.Name = "TextBox1020"
        Me.TextBox1020.ReadOnly = True
        Me.TextBox1020.Size = New System.Drawing.Size(104, 24)
        Me.TextBox1020.TabIndex = 9
        Me.TextBox1020.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListView1002
        '
        Me.ListView1002.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1004, Me.ColumnHeader1005, Me.ColumnHeader1006})
        Me.ListView1002.FullRowSelect = True
        Me.ListView1002.GridLines = True
        Me.ListView1002.Location = New System.Drawing.Point(384, 16)
        Me.ListView1002.Name = "ListView1002"
        Me.ListView1002.Size = New System.Drawing.Size(256, 408)
        Me.ListView1002.TabIndex = 10
        Me.ListView1002.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1004
        '
        Me.ColumnHeader1004.Text = "番号"
        Me.ColumnHeader1004.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader1004.Width = 40
        '
        'ColumnHeader1005
        '
        Me.ColumnHeader1005.Text = "距離Ｘ(m)"
        Me.ColumnHeader1005.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader1005.Width = 96
        '
        'ColumnHeader1006
        '
        Me.ColumnHeader1006.Text = "水位低下量Ｓｘ(m)"
        Me.ColumnHeader1006.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader1006.Width = 96
        '
        'Button1001
        '
        Me.Button1001.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1001.Location = New System.Drawing.Point(488, 16)
        Me.Button1001.Name = "Button1001"
        Me.Button1001.Size = New System.Drawing.Size(80, 24)
        Me.Button1001.TabIndex = 1
        Me.Button1001.Text = "OK"
        '
        'Button1002
        '
        Me.Button1002.Location = New System.Drawing.Point(576, 16)
        Me.Button1002.Name = "Button1002"
        Me.Button1002.Size = New System.Drawing.Size(80, 24)
        Me.Button1002.TabIndex = 2
        Me.Button1002.Text = "キャンセル"
        '
        'Button1003
        '
        Me.Button1003.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1003.Location = New System.Drawing.Point(16, 8)
        Me.Button1003.Name = "Button1003"
        Me.Button1003.Size = New System.Drawing.Size(176, 32)
        Me.Button1003.TabIndex = 3
        Me.Button1003.Text = "計算処理"
        '
        'Form10
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(672, 520)
        Me.Controls.Add(Me.Button1003)
        Me.Controls.Add(Me.Button1002)
        Me.Controls.Add(Me.Button1001)
        Me.Controls.Add(Me.TabControl1001)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Form10"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "単一井戸とみなした場合の水位低下量"
        Me.TabControl1001.ResumeLayout(False)
        Me.TabPage1001.ResumeLayout(False)
        Me.TabPage1001.PerformLayout()
        Me.TabPage1002.ResumeLayout(False)
        Me.TabPage1002.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
