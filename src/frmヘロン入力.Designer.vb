<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmヘロン入力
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

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageヘロン As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtH記号 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtHA As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtHB As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtHC As System.Windows.Forms.TextBox
    Friend WithEvents BtnH追加 As System.Windows.Forms.Button
    Friend WithEvents TabPage接続ヘロン As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtSH記号 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtSHA As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtSHB As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtSHC As System.Windows.Forms.TextBox
    Friend WithEvents BtnSH追加 As System.Windows.Forms.Button
    Friend WithEvents TabPage平積 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Txt測点 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Txt単距離 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Txt左幅員 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txt右幅員 As System.Windows.Forms.TextBox
    Friend WithEvents BtnM追加 As System.Windows.Forms.Button
    Friend WithEvents TabPage控除 As System.Windows.Forms.TabPage
    Friend WithEvents RadioH控除 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioM控除 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Txt控除名 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txt数量 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txt単位面積 As System.Windows.Forms.TextBox
    Friend WithEvents BtnK追加 As System.Windows.Forms.Button
    Friend WithEvents Btn閉じる As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageヘロン = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtH記号 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtHA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtHB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtHC = New System.Windows.Forms.TextBox()
        Me.BtnH追加 = New System.Windows.Forms.Button()
        Me.TabPage接続ヘロン = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtSH記号 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtSHA = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtSHB = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtSHC = New System.Windows.Forms.TextBox()
        Me.BtnSH追加 = New System.Windows.Forms.Button()
        Me.TabPage平積 = New System.Windows.Forms.TabPage()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt測点 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Txt単距離 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt左幅員 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Txt右幅員 = New System.Windows.Forms.TextBox()
        Me.BtnM追加 = New System.Windows.Forms.Button()
        Me.TabPage控除 = New System.Windows.Forms.TabPage()
        Me.RadioH控除 = New System.Windows.Forms.RadioButton()
        Me.RadioM控除 = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt控除名 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Txt数量 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt単位面積 = New System.Windows.Forms.TextBox()
        Me.BtnK追加 = New System.Windows.Forms.Button()
        Me.Btn閉じる = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPageヘロン.SuspendLayout()
        Me.TabPage接続ヘロン.SuspendLayout()
        Me.TabPage平積.SuspendLayout()
        Me.TabPage控除.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageヘロン)
        Me.TabControl1.Controls.Add(Me.TabPage接続ヘロン)
        Me.TabControl1.Controls.Add(Me.TabPage平積)
        Me.TabControl1.Controls.Add(Me.TabPage控除)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(296, 200)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageヘロン
        '
        Me.TabPageヘロン.Controls.Add(Me.Label1)
        Me.TabPageヘロン.Controls.Add(Me.TxtH記号)
        Me.TabPageヘロン.Controls.Add(Me.Label2)
        Me.TabPageヘロン.Controls.Add(Me.TxtHA)
        Me.TabPageヘロン.Controls.Add(Me.Label3)
        Me.TabPageヘロン.Controls.Add(Me.TxtHB)
        Me.TabPageヘロン.Controls.Add(Me.Label4)
        Me.TabPageヘロン.Controls.Add(Me.TxtHC)
        Me.TabPageヘロン.Controls.Add(Me.BtnH追加)
        Me.TabPageヘロン.Location = New System.Drawing.Point(4, 22)
        Me.TabPageヘロン.Name = "TabPageヘロン"
        Me.TabPageヘロン.Size = New System.Drawing.Size(288, 174)
        Me.TabPageヘロン.Text = "ヘロン"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "記号"
        '
        'TxtH記号
        '
        Me.TxtH記号.Location = New System.Drawing.Point(96, 12)
        Me.TxtH記号.Name = "TxtH記号"
        Me.TxtH記号.Size = New System.Drawing.Size(120, 19)
        Me.TxtH記号.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ａ辺"
        '
        'TxtHA
        '
        Me.TxtHA.Location = New System.Drawing.Point(96, 42)
        Me.TxtHA.Name = "TxtHA"
        Me.TxtHA.Size = New System.Drawing.Size(120, 19)
        Me.TxtHA.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Ｂ辺"
        '
        'TxtHB
        '
        Me.TxtHB.Location = New System.Drawing.Point(96, 72)
        Me.TxtHB.Name = "TxtHB"
        Me.TxtHB.Size = New System.Drawing.Size(120, 19)
        Me.TxtHB.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Ｃ辺"
        '
        'TxtHC
        '
        Me.TxtHC.Location = New System.Drawing.Point(96, 102)
        Me.TxtHC.Name = "TxtHC"
        Me.TxtHC.Size = New System.Drawing.Size(120, 19)
        Me.TxtHC.TabIndex = 7
        '
        'BtnH追加
        '
        Me.BtnH追加.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnH追加.Location = New System.Drawing.Point(96, 136)
        Me.BtnH追加.Name = "BtnH追加"
        Me.BtnH追加.Size = New System.Drawing.Size(80, 24)
        Me.BtnH追加.TabIndex = 8
        Me.BtnH追加.Text = "新規追加"
        '
        'TabPage接続ヘロン
        '
        Me.TabPage接続ヘロン.Controls.Add(Me.Label5)
        Me.TabPage接続ヘロン.Controls.Add(Me.TxtSH記号)
        Me.TabPage接続ヘロン.Controls.Add(Me.Label6)
        Me.TabPage接続ヘロン.Controls.Add(Me.TxtSHA)
        Me.TabPage接続ヘロン.Controls.Add(Me.Label7)
        Me.TabPage接続ヘロン.Controls.Add(Me.TxtSHB)
        Me.TabPage接続ヘロン.Controls.Add(Me.Label8)
        Me.TabPage接続ヘロン.Controls.Add(Me.TxtSHC)
        Me.TabPage接続ヘロン.Controls.Add(Me.BtnSH追加)
        Me.TabPage接続ヘロン.Location = New System.Drawing.Point(4, 22)
        Me.TabPage接続ヘロン.Name = "TabPage接続ヘロン"
        Me.TabPage接続ヘロン.Size = New System.Drawing.Size(288, 174)
        Me.TabPage接続ヘロン.Text = "接続ヘロン"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "記号"
        '
        'TxtSH記号
        '
        Me.TxtSH記号.Location = New System.Drawing.Point(96, 12)
        Me.TxtSH記号.Name = "TxtSH記号"
        Me.TxtSH記号.Size = New System.Drawing.Size(120, 19)
        Me.TxtSH記号.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Ａ辺"
        '
        'TxtSHA
        '
        Me.TxtSHA.Location = New System.Drawing.Point(96, 42)
        Me.TxtSHA.Name = "TxtSHA"
        Me.TxtSHA.Size = New System.Drawing.Size(120, 19)
        Me.TxtSHA.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Ｂ辺"
        '
        'TxtSHB
        '
        Me.TxtSHB.Location = New System.Drawing.Point(96, 72)
        Me.TxtSHB.Name = "TxtSHB"
        Me.TxtSHB.Size = New System.Drawing.Size(120, 19)
        Me.TxtSHB.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Ｃ辺"
        '
        'TxtSHC
        '
        Me.TxtSHC.Location = New System.Drawing.Point(96, 102)
        Me.TxtSHC.Name = "TxtSHC"
        Me.TxtSHC.Size = New System.Drawing.Size(120, 19)
        Me.TxtSHC.TabIndex = 7
        '
        'BtnSH追加
        '
        Me.BtnSH追加.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSH追加.Location = New System.Drawing.Point(96, 136)
        Me.BtnSH追加.Name = "BtnSH追加"
        Me.BtnSH追加.Size = New System.Drawing.Size(80, 24)
        Me.BtnSH追加.TabIndex = 8
        Me.BtnSH追加.Text = "新規追加"
        '
        'TabPage平積
        '
        Me.TabPage平積.Controls.Add(Me.Label9)
        Me.TabPage平積.Controls.Add(Me.Txt測点)
        Me.TabPage平積.Controls.Add(Me.Label10)
        Me.TabPage平積.Controls.Add(Me.Txt単距離)
        Me.TabPage平積.Controls.Add(Me.Label11)
        Me.TabPage平積.Controls.Add(Me.Txt左幅員)
        Me.TabPage平積.Controls.Add(Me.Label12)
        Me.TabPage平積.Controls.Add(Me.Txt右幅員)
        Me.TabPage平積.Controls.Add(Me.BtnM追加)
        Me.TabPage平積.Location = New System.Drawing.Point(4, 22)
        Me.TabPage平積.Name = "TabPage平積"
        Me.TabPage平積.Size = New System.Drawing.Size(288, 174)
        Me.TabPage平積.Text = "平積"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "測点"
        '
        'Txt測点
        '
        Me.Txt測点.Location = New System.Drawing.Point(96, 12)
        Me.Txt測点.Name = "Txt測点"
        Me.Txt測点.Size = New System.Drawing.Size(120, 19)
        Me.Txt測点.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "単距離"
        '
        'Txt単距離
        '
        Me.Txt単距離.Location = New System.Drawing.Point(96, 42)
        Me.Txt単距離.Name = "Txt単距離"
        Me.Txt単距離.Size = New System.Drawing.Size(120, 19)
        Me.Txt単距離.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 16)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "左幅員"
        '
        'Txt左幅員
        '
        Me.Txt左幅員.Location = New System.Drawing.Point(96, 72)
        Me.Txt左幅員.Name = "Txt左幅員"
        Me.Txt左幅員.Size = New System.Drawing.Size(120, 19)
        Me.Txt左幅員.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "右幅員"
        '
        'Txt右幅員
        '
        Me.Txt右幅員.Location = New System.Drawing.Point(96, 102)
        Me.Txt右幅員.Name = "Txt右幅員"
        Me.Txt右幅員.Size = New System.Drawing.Size(120, 19)
        Me.Txt右幅員.TabIndex = 7
        '
        'BtnM追加
        '
        Me.BtnM追加.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnM追加.Location = New System.Drawing.Point(96, 136)
        Me.BtnM追加.Name = "BtnM追加"
        Me.BtnM追加.Size = New System.Drawing.Size(80, 24)
        Me.BtnM追加.TabIndex = 8
        Me.BtnM追加.Text = "新規追加"
        '
        'TabPage控除
        '
        Me.TabPage控除.Controls.Add(Me.RadioH控除)
        Me.TabPage控除.Controls.Add(Me.RadioM控除)
        Me.TabPage控除.Controls.Add(Me.Label13)
        Me.TabPage控除.Controls.Add(Me.Txt控除名)
        Me.TabPage控除.Controls.Add(Me.Label14)
        Me.TabPage控除.Controls.Add(Me.Txt数量)
        Me.TabPage控除.Controls.Add(Me.Label15)
        Me.TabPage控除.Controls.Add(Me.Txt単位面積)
        Me.TabPage控除.Controls.Add(Me.BtnK追加)
        Me.TabPage控除.Location = New System.Drawing.Point(4, 22)
        Me.TabPage控除.Name = "TabPage控除"
        Me.TabPage控除.Size = New System.Drawing.Size(288, 174)
        Me.TabPage控除.Text = "控除"
        '
        'RadioH控除
        '
        Me.RadioH控除.Checked = True
        Me.RadioH控除.Location = New System.Drawing.Point(96, 12)
        Me.RadioH控除.Name = "RadioH控除"
        Me.RadioH控除.Size = New System.Drawing.Size(72, 20)
        Me.RadioH控除.TabIndex = 0
        Me.RadioH控除.TabStop = True
        Me.RadioH控除.Text = "ヘロン"
        '
        'RadioM控除
        '
        Me.RadioM控除.Location = New System.Drawing.Point(176, 12)
        Me.RadioM控除.Name = "RadioM控除"
        Me.RadioM控除.Size = New System.Drawing.Size(72, 20)
        Me.RadioM控除.TabIndex = 1
        Me.RadioM控除.TabStop = True
        Me.RadioM控除.Text = "平積"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "控除名"
        '
        'Txt控除名
        '
        Me.Txt控除名.Location = New System.Drawing.Point(96, 42)
        Me.Txt控除名.Name = "Txt控除名"
        Me.Txt控除名.Size = New System.Drawing.Size(120, 19)
        Me.Txt控除名.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 75)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "数量"
        '
        'Txt数量
        '
        Me.Txt数量.Location = New System.Drawing.Point(96, 72)
        Me.Txt数量.Name = "Txt数量"
        Me.Txt数量.Size = New System.Drawing.Size(120, 19)
        Me.Txt数量.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 16)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "単位面積"
        '
        'Txt単位面積
        '
        Me.Txt単位面積.Location = New System.Drawing.Point(96, 102)
        Me.Txt単位面積.Name = "Txt単位面積"
        Me.Txt単位面積.Size = New System.Drawing.Size(120, 19)
        Me.Txt単位面積.TabIndex = 7
        '
        'BtnK追加
        '
        Me.BtnK追加.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnK追加.Location = New System.Drawing.Point(96, 136)
        Me.BtnK追加.Name = "BtnK追加"
        Me.BtnK追加.Size = New System.Drawing.Size(80, 24)
        Me.BtnK追加.TabIndex = 8
        Me.BtnK追加.Text = "新規追加"
        '
        'Btn閉じる
        '
        Me.Btn閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn閉じる.Location = New System.Drawing.Point(232, 216)
        Me.Btn閉じる.Name = "Btn閉じる"
        Me.Btn閉じる.Size = New System.Drawing.Size(64, 24)
        Me.Btn閉じる.TabIndex = 1
        Me.Btn閉じる.Text = "閉じる"
        '
        'frmヘロン入力
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(312, 250)
        Me.Controls.Add(Me.Btn閉じる)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmヘロン入力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "データ入力"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageヘロン.ResumeLayout(False)
        Me.TabPageヘロン.PerformLayout()
        Me.TabPage接続ヘロン.ResumeLayout(False)
        Me.TabPage接続ヘロン.PerformLayout()
        Me.TabPage平積.ResumeLayout(False)
        Me.TabPage平積.PerformLayout()
        Me.TabPage控除.ResumeLayout(False)
        Me.TabPage控除.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
