<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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

    Friend WithEvents Button801 As System.Windows.Forms.Button
    Friend WithEvents Button802 As System.Windows.Forms.Button
    Friend WithEvents Button803 As System.Windows.Forms.Button
    Friend WithEvents Button804 As System.Windows.Forms.Button
    Friend WithEvents Button805 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button806 As System.Windows.Forms.Button
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.Button801 = New System.Windows.Forms.Button
        Me.Button802 = New System.Windows.Forms.Button
        Me.Button803 = New System.Windows.Forms.Button
        Me.Button804 = New System.Windows.Forms.Button
        Me.Button805 = New System.Windows.Forms.Button
        Me.Button806 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Button801
        '
        Me.Button801.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button801.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button801.Location = New System.Drawing.Point(24, 32)
        Me.Button801.Name = "Button801"
        Me.Button801.Size = New System.Drawing.Size(352, 32)
        Me.Button801.TabIndex = 0
        Me.Button801.Text = "揚水量・ディープウエル本数の決定"
        '
        'Button802
        '
        Me.Button802.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button802.Location = New System.Drawing.Point(24, 80)
        Me.Button802.Name = "Button802"
        Me.Button802.Size = New System.Drawing.Size(352, 32)
        Me.Button802.TabIndex = 1
        Me.Button802.Text = "単一井戸とみなした場合の水位低下量"
        '
        'Button803
        '
        Me.Button803.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button803.Location = New System.Drawing.Point(24, 128)
        Me.Button803.Name = "Button803"
        Me.Button803.Size = New System.Drawing.Size(352, 32)
        Me.Button803.TabIndex = 2
        Me.Button803.Text = "ウエル外壁での地下水位低下量（群井）"
        '
        'Button804
        '
        Me.Button804.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button804.Location = New System.Drawing.Point(24, 176)
        Me.Button804.Name = "Button804"
        Me.Button804.Size = New System.Drawing.Size(352, 32)
        Me.Button804.TabIndex = 3
        Me.Button804.Text = "任意位置での地下水位低下量（群井の場合）"
        '
        'Button805
        '
        Me.Button805.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button805.Location = New System.Drawing.Point(24, 224)
        Me.Button805.Name = "Button805"
        Me.Button805.Size = New System.Drawing.Size(352, 32)
        Me.Button805.TabIndex = 4
        Me.Button805.Text = "揚水ポンプの選定"
        '
        'Button806
        '
        Me.Button806.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button806.Location = New System.Drawing.Point(232, 334)
        Me.Button806.Name = "Button806"
        Me.Button806.Size = New System.Drawing.Size(144, 32)
        Me.Button806.TabIndex = 6
        Me.Button806.Text = "閉じる"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(24, 272)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(352, 32)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "設備の設計"
        '
        'Form8
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(408, 390)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button806)
        Me.Controls.Add(Me.Button805)
        Me.Controls.Add(Me.Button804)
        Me.Controls.Add(Me.Button803)
        Me.Controls.Add(Me.Button802)
        Me.Controls.Add(Me.Button801)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form8"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "計算処理"
        Me.ResumeLayout(False)

    End Sub
End Class
