<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm印刷倍率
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents InsatuBairitu As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn決定 As System.Windows.Forms.Button
    Friend WithEvents btn閉じる As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm印刷倍率))
        Me.Label1 = New System.Windows.Forms.Label
        Me.InsatuBairitu = New System.Windows.Forms.NumericUpDown
        Me.btn決定 = New System.Windows.Forms.Button
        Me.btn閉じる = New System.Windows.Forms.Button
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        CType(Me.InsatuBairitu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(56, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "印刷倍率（％）"
        '
        'InsatuBairitu
        '
        Me.InsatuBairitu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InsatuBairitu.Location = New System.Drawing.Point(152, 20)
        Me.InsatuBairitu.Name = "InsatuBairitu"
        Me.InsatuBairitu.Size = New System.Drawing.Size(72, 23)
        Me.InsatuBairitu.TabIndex = 2
        Me.InsatuBairitu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.InsatuBairitu.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'btn決定
        '
        Me.btn決定.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn決定.Location = New System.Drawing.Point(64, 192)
        Me.btn決定.Name = "btn決定"
        Me.btn決定.Size = New System.Drawing.Size(64, 24)
        Me.btn決定.TabIndex = 6
        Me.btn決定.Text = "決定"
        '
        'btn閉じる
        '
        Me.btn閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn閉じる.Location = New System.Drawing.Point(152, 192)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(64, 24)
        Me.btn閉じる.TabIndex = 7
        Me.btn閉じる.Text = "閉じる"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(44, 56)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(196, 24)
        Me.RadioButton1.TabIndex = 8
        Me.RadioButton1.Text = "（等倍）印刷        　　　　　１００％"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(44, 117)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(196, 36)
        Me.RadioButton2.TabIndex = 9
        Me.RadioButton2.Text = "（縮小）印刷[Ａ１]→[Ａ３]　　５０％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（縮小）印刷[Ａ２]→[Ａ４]　　５０％"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(44, 153)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(196, 24)
        Me.RadioButton3.TabIndex = 10
        Me.RadioButton3.Text = "（縮小）印刷[Ａ１]→[Ａ４]　　３５％"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(44, 81)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(205, 36)
        Me.RadioButton4.TabIndex = 11
        Me.RadioButton4.Text = "（縮小）印刷[Ａ３]→[Ａ４]　　７０％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（縮小）印刷[Ａ２]→[Ａ３]　　７０％"
        '
        'frm印刷倍率
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(285, 253)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn決定)
        Me.Controls.Add(Me.InsatuBairitu)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frm印刷倍率"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷倍率の設定"
        CType(Me.InsatuBairitu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
