<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm線反転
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

    Friend WithEvents LV測点 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Btn反転 As System.Windows.Forms.Button
    Friend WithEvents Btn閉じる As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LV測点 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.Btn反転 = New System.Windows.Forms.Button()
        Me.Btn閉じる = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LV測点
        '
        Me.LV測点.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.LV測点.FullRowSelect = True
        Me.LV測点.HideSelection = False
        Me.LV測点.Location = New System.Drawing.Point(8, 8)
        Me.LV測点.MultiSelect = False
        Me.LV測点.Name = "LV測点"
        Me.LV測点.Size = New System.Drawing.Size(200, 200)
        Me.LV測点.TabIndex = 0
        Me.LV測点.UseCompatibleStateImageBehavior = False
        Me.LV測点.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "測点"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "線反転"
        Me.ColumnHeader2.Width = 70
        '
        'Btn反転
        '
        Me.Btn反転.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn反転.Location = New System.Drawing.Point(216, 8)
        Me.Btn反転.Name = "Btn反転"
        Me.Btn反転.Size = New System.Drawing.Size(64, 24)
        Me.Btn反転.TabIndex = 1
        Me.Btn反転.Text = "反転"
        '
        'Btn閉じる
        '
        Me.Btn閉じる.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn閉じる.Location = New System.Drawing.Point(216, 184)
        Me.Btn閉じる.Name = "Btn閉じる"
        Me.Btn閉じる.Size = New System.Drawing.Size(64, 24)
        Me.Btn閉じる.TabIndex = 2
        Me.Btn閉じる.Text = "閉じる"
        '
        'frm線反転
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(288, 216)
        Me.Controls.Add(Me.Btn閉じる)
        Me.Controls.Add(Me.Btn反転)
        Me.Controls.Add(Me.LV測点)
        Me.Name = "frm線反転"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "斜線の反転"
        Me.ResumeLayout(False)

    End Sub
End Class
