<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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

    Friend WithEvents Label1301 As System.Windows.Forms.Label
    Friend WithEvents TextBox1301 As System.Windows.Forms.TextBox
    Friend WithEvents Label1302 As System.Windows.Forms.Label
    Friend WithEvents TextBox1302 As System.Windows.Forms.TextBox
    Friend WithEvents Label1303 As System.Windows.Forms.Label
    Friend WithEvents TextBox1303 As System.Windows.Forms.TextBox
    Friend WithEvents Button1301 As System.Windows.Forms.Button
    Friend WithEvents Button1302 As System.Windows.Forms.Button
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1301 = New System.Windows.Forms.Label
        Me.TextBox1301 = New System.Windows.Forms.TextBox
        Me.Label1302 = New System.Windows.Forms.Label
        Me.TextBox1302 = New System.Windows.Forms.TextBox
        Me.Label1303 = New System.Windows.Forms.Label
        Me.TextBox1303 = New System.Windows.Forms.TextBox
        Me.Button1301 = New System.Windows.Forms.Button
        Me.Button1302 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1301
        '
        Me.Label1301.Location = New System.Drawing.Point(8, 16)
        Me.Label1301.Name = "Label1301"
        Me.Label1301.Size = New System.Drawing.Size(240, 20)
        Me.Label1301.TabIndex = 0
        Me.Label1301.Text = "必要揚水量 qb (m3/min)"
        '
        'TextBox1301
        '
        Me.TextBox1301.Location = New System.Drawing.Point(256, 16)
        Me.TextBox1301.Name = "TextBox1301"
        Me.TextBox1301.ReadOnly = True
        Me.TextBox1301.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1301.TabIndex = 1
        Me.TextBox1301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1302
        '
        Me.Label1302.Location = New System.Drawing.Point(8, 48)
        Me.Label1302.Name = "Label1302"
        Me.Label1302.Size = New System.Drawing.Size(240, 20)
        Me.Label1302.TabIndex = 2
        Me.Label1302.Text = "使用揚水ポンプ名称"
        '
        'TextBox1302
        '
        Me.TextBox1302.Location = New System.Drawing.Point(8, 72)
        Me.TextBox1302.Name = "TextBox1302"
        Me.TextBox1302.Size = New System.Drawing.Size(368, 20)
        Me.TextBox1302.TabIndex = 3
        '
        'Label1303
        '
        Me.Label1303.Location = New System.Drawing.Point(8, 104)
        Me.Label1303.Name = "Label1303"
        Me.Label1303.Size = New System.Drawing.Size(240, 20)
        Me.Label1303.TabIndex = 4
        Me.Label1303.Text = "可能揚水量 qp (m3/min)"
        '
        'TextBox1303
        '
        Me.TextBox1303.Location = New System.Drawing.Point(256, 104)
        Me.TextBox1303.Name = "TextBox1303"
        Me.TextBox1303.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1303.TabIndex = 5
        Me.TextBox1303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1301
        '
        Me.Button1301.Location = New System.Drawing.Point(176, 144)
        Me.Button1301.Name = "Button1301"
        Me.Button1301.Size = New System.Drawing.Size(96, 28)
        Me.Button1301.TabIndex = 6
        Me.Button1301.Text = "OK"
        '
        'Button1302
        '
        Me.Button1302.Location = New System.Drawing.Point(280, 144)
        Me.Button1302.Name = "Button1302"
        Me.Button1302.Size = New System.Drawing.Size(96, 28)
        Me.Button1302.TabIndex = 7
        Me.Button1302.Text = "キャンセル"
        '
        'Form13
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(392, 184)
        Me.Controls.Add(Me.Button1302)
        Me.Controls.Add(Me.Button1301)
        Me.Controls.Add(Me.TextBox1303)
        Me.Controls.Add(Me.Label1303)
        Me.Controls.Add(Me.TextBox1302)
        Me.Controls.Add(Me.Label1302)
        Me.Controls.Add(Me.TextBox1301)
        Me.Controls.Add(Me.Label1301)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Form13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "揚水ポンプの選定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
