<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm購入手続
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm購入手続))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.閉じる = New System.Windows.Forms.Button()
        Me.Vector = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Btn銀行振込 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(64, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 28)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ＨＳヘロン＆平積展開図をお試し頂き有り難うございました"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(228, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(255, Integer), CType(255, Integer), CType(192, Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "あなたの【仮パスワード】は"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(255, Integer), CType(255, Integer), CType(192, Integer))
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(348, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "です。"
        '
        '閉じる
        '
        Me.閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.閉じる.Location = New System.Drawing.Point(368, 492)
        Me.閉じる.Name = "閉じる"
        Me.閉じる.Size = New System.Drawing.Size(76, 20)
        Me.閉じる.TabIndex = 5
        Me.閉じる.TabStop = False
        Me.閉じる.Text = "閉じる"
        '
        'Vector
        '
        Me.Vector.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vector.ForeColor = System.Drawing.Color.Blue
        Me.Vector.Location = New System.Drawing.Point(32, 84)
        Me.Vector.Name = "Vector"
        Me.Vector.Size = New System.Drawing.Size(304, 28)
        Me.Vector.TabIndex = 15
        Me.Vector.Text = "（株）ベクターのレジサービスより購入する"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Location = New System.Drawing.Point(44, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(564, 328)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "購入に際しての注意事項"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(64, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(476, 16)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "ライセンス更新は本ソフト価格×６０％のお支払いでライセンス使用期限が２年間延長されます。"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(64, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(476, 16)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "５から始まり０で終わる８桁の数字が表示されていれば正常に機能していますのでご購入頂けます。"
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(32, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(380, 16)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "●　本パスワード（ライセンスキー）の使用期限は２年間（７３０日）です。"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(64, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(468, 16)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "仮パスワードは５から始まり０で終わる８桁の数字です。[ ５＊＊＊＊＊＊０ ] "
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(32, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "●　まず上記の仮パスワードをご確認願います。"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(56, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(368, 28)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "ＰＣの使用環境は千差万別にあり、全てに動作確認する事は不可能です。従いまして、動作確認を入念に行うことをお願い致します。"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(32, 272)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(176, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "●　動作確認について"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(64, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(468, 28)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "お各様が、本ソフト使用中のパソコンのシステム交換及びパソコンの買い換え等により本ソフトが使用できなくなった場合は、その種をお知らせ頂ければ、無償で本パスワードを再発行致します。"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(40, 224)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(192, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "★本パスワードの再発行について★"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(64, 180)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(444, 40)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "本格使用するＰＣの仮パスワードを購入申し込み時に必ず入力して頂き、そして代金支払いが完了されますと、本格使用するＰＣの本パスワード（ライセンスキー）をお知らせ致します。（このＰＣで使用する場合は上記仮パスワードを入力してください。）"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(64, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(312, 24)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "上記仮パスワードはこのＰＣで作成された固有のものです。　　本パスワードはこの仮パスワードを元に生成されます。"
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(32, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(260, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "●　本パスワード（ライセンスキー）の発行について"
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(32, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(352, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "●　本ソフトはシェアウェア（１ライセンス／１パソコン）です。"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(80, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(412, 32)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "本ソフトを充分ご試用頂き、購入を希望される方は下記のボタンをクリックしてお買い上げ願います。"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(255, Integer), CType(255, Integer), CType(192, Integer))
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(68, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 32)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        '
        'Btn銀行振込
        '
        Me.Btn銀行振込.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn銀行振込.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn銀行振込.ForeColor = System.Drawing.Color.Blue
        Me.Btn銀行振込.Location = New System.Drawing.Point(344, 84)
        Me.Btn銀行振込.Name = "Btn銀行振込"
        Me.Btn銀行振込.Size = New System.Drawing.Size(264, 28)
        Me.Btn銀行振込.TabIndex = 23
        Me.Btn銀行振込.Text = "直接弊社へ銀行振込で購入する"
        '
        'frm購入手続
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(650, 520)
        Me.Controls.Add(Me.Btn銀行振込)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Vector)
        Me.Controls.Add(Me.閉じる)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm購入手続"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "購入手続き"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 閉じる As System.Windows.Forms.Button
    Friend WithEvents Vector As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Btn銀行振込 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
End Class
