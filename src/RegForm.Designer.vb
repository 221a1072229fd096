<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegForm
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents RegButton As System.Windows.Forms.Button
	Public WithEvents TestButton As System.Windows.Forms.Button
	Public WithEvents RegText As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents CodeLabel As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RegForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RegButton = New System.Windows.Forms.Button
        Me.TestButton = New System.Windows.Forms.Button
        Me.RegText = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'RegButton
        '
        Me.RegButton.BackColor = System.Drawing.SystemColors.Control
        Me.RegButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.RegButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RegButton.Location = New System.Drawing.Point(192, 120)
        Me.RegButton.Name = "RegButton"
        Me.RegButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RegButton.Size = New System.Drawing.Size(85, 21)
        Me.RegButton.TabIndex = 6
        Me.RegButton.Text = "認証(&R)"
        Me.ToolTip1.SetToolTip(Me.RegButton, "認証します")
        Me.RegButton.UseVisualStyleBackColor = False
        '
        'TestButton
        '
        Me.TestButton.BackColor = System.Drawing.SystemColors.Control
        Me.TestButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TestButton.Location = New System.Drawing.Point(16, 120)
        Me.TestButton.Name = "TestButton"
        Me.TestButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TestButton.Size = New System.Drawing.Size(169, 21)
        Me.TestButton.TabIndex = 5
        Me.TestButton.Text = "テスト用として使用(&T)"
        Me.ToolTip1.SetToolTip(Me.TestButton, "認証しない場合、14日間だけ試用できます（機能制限はありません）")
        Me.TestButton.UseVisualStyleBackColor = False
        '
        'RegText
        '
        Me.RegText.AcceptsReturn = True
        Me.RegText.BackColor = System.Drawing.SystemColors.Window
        Me.RegText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RegText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RegText.Location = New System.Drawing.Point(180, 92)
        Me.RegText.MaxLength = 0
        Me.RegText.Name = "RegText"
        Me.RegText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RegText.Size = New System.Drawing.Size(81, 19)
        Me.RegText.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(4, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(289, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "(C)zalvedor 2006-2007"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(157, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "連絡された認証コード："
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.SystemColors.Control
        Me.CodeLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CodeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CodeLabel.Location = New System.Drawing.Point(184, 72)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CodeLabel.Size = New System.Drawing.Size(81, 13)
        Me.CodeLabel.TabIndex = 2
        Me.CodeLabel.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(157, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ご連絡いただきたいコード："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(281, 49)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "本ソフトはまだ登録がされていないようです。当社あてにご送金いただくか、ベクター社シェアレジなどをご利用になり"& _ 
            "、送金情報を転送いただきますと、追って対応する認証コードを返送いたします。"
        '
        'RegForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(297, 162)
        Me.Controls.Add(Me.RegButton)
        Me.Controls.Add(Me.TestButton)
        Me.Controls.Add(Me.RegText)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CodeLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RegForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "インデザイン自動配置 - 登録のお願い"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
