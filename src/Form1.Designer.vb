<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Button101 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label101 = New System.Windows.Forms.Label
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.Button103 = New System.Windows.Forms.Button
        Me.Button104 = New System.Windows.Forms.Button
        Me.Button105 = New System.Windows.Forms.Button
        Me.Button106 = New System.Windows.Forms.Button
        Me.Button107 = New System.Windows.Forms.Button
        Me.Button108 = New System.Windows.Forms.Button
        Me.Button109 = New System.Windows.Forms.Button
        Me.Button110 = New System.Windows.Forms.Button
        Me.Button111 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        Me.Label101.Location = New System.Drawing.Point(24, 16)
        Me.Label101.Size = New System.Drawing.Size(352, 32)
        Me.Label101.Text = "ファイル未選択"
        Me.Button101.Location = New System.Drawing.Point(24, 56)
        Me.Button101.Size = New System.Drawing.Size(168, 32)
        Me.Button101.Text = "新規作成"
        Me.Button102.Location = New System.Drawing.Point(208, 56)
        Me.Button102.Size = New System.Drawing.Size(168, 32)
        Me.Button102.Text = "ファイルを開く"
        Me.Button103.Location = New System.Drawing.Point(24, 104)
        Me.Button103.Text = "1.基本データ"
        Me.Button104.Location = New System.Drawing.Point(24, 144)
        Me.Button104.Text = "2.仮想井戸半径・形状範囲"
        Me.Button105.Location = New System.Drawing.Point(24, 184)
        Me.Button105.Text = "3.地下水状態"
        Me.Button106.Location = New System.Drawing.Point(24, 224)
        Me.Button106.Text = "4.影響範囲・ディープウエル設置位置"
        Me.Button107.Location = New System.Drawing.Point(24, 264)
        Me.Button107.Text = "5.計画地下水位の計画位置"
        Me.Button108.Location = New System.Drawing.Point(24, 304)
        Me.Button108.Text = "6.水位低下確認位置"
        Me.Button109.Location = New System.Drawing.Point(24, 344)
        Me.Button109.Text = "計算処理"
        Me.Button110.Location = New System.Drawing.Point(24, 384)
        Me.Button110.Text = "印刷"
        Me.Button111.Location = New System.Drawing.Point(24, 424)
        Me.Button111.Text = "終了"
        For Each B As System.Windows.Forms.Button In New System.Windows.Forms.Button() {Button103, Button104, Button105, Button106, Button107, Button108, Button109, Button110, Button111}
            B.Size = New System.Drawing.Size(352, 32)
        Next
        Me.SaveFileDialog1.OverwritePrompt = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(400, 472)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Label101, Button101, Button102, Button103, Button104, Button105, Button106, Button107, Button108, Button109, Button110, Button111})
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入出力選択画面"
        Me.ResumeLayout(False)

    End Sub
End Class
