<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblConfigName = New System.Windows.Forms.Label
        Me.cbConfigName = New System.Windows.Forms.ComboBox
        Me.btnInput = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnAbout = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblConfigName
        '
        Me.lblConfigName.AutoSize = True
        Me.lblConfigName.Location = New System.Drawing.Point(16, 24)
        Me.lblConfigName.Name = "lblConfigName"
        Me.lblConfigName.Size = New System.Drawing.Size(41, 12)
        Me.lblConfigName.TabIndex = 0
        Me.lblConfigName.Text = "設定名"
        '
        'cbConfigName
        '
        Me.cbConfigName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbConfigName.Location = New System.Drawing.Point(72, 21)
        Me.cbConfigName.Name = "cbConfigName"
        Me.cbConfigName.Size = New System.Drawing.Size(216, 20)
        Me.cbConfigName.TabIndex = 1
        '
        'btnInput
        '
        Me.btnInput.Location = New System.Drawing.Point(296, 19)
        Me.btnInput.Name = "btnInput"
        Me.btnInput.Size = New System.Drawing.Size(104, 24)
        Me.btnInput.TabIndex = 2
        Me.btnInput.Text = "入力..."
        '
        'btnHelp
        '
        Me.btnHelp.Location = New System.Drawing.Point(184, 64)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(104, 24)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "ヘルプ"
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(296, 64)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(104, 24)
        Me.btnAbout.TabIndex = 4
        Me.btnAbout.Text = "バージョン情報..."
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 104)
        Me.Controls.Add(Me.lblConfigName)
        Me.Controls.Add(Me.cbConfigName)
        Me.Controls.Add(Me.btnInput)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NETSWITCH"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblConfigName As System.Windows.Forms.Label
    Friend WithEvents cbConfigName As System.Windows.Forms.ComboBox
    Friend WithEvents btnInput As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button
End Class
