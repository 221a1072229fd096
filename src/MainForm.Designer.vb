<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

	<System.STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(My.Forms.MainForm)
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub

	'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents FromText As System.Windows.Forms.TextBox
	Public WithEvents ToText As System.Windows.Forms.TextBox
	Public WithEvents KetaCombo As System.Windows.Forms.ComboBox
	Public WithEvents KugiriText As System.Windows.Forms.TextBox
	Public WithEvents NameText As System.Windows.Forms.TextBox
	Public WithEvents IgnoreNoPageCheck As System.Windows.Forms.CheckBox
	Public WithEvents _NameOption_1 As System.Windows.Forms.RadioButton
	Public WithEvents _NameOption_0 As System.Windows.Forms.RadioButton
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Frame10 As System.Windows.Forms.GroupBox
	Public WithEvents PathDelButton As System.Windows.Forms.Button
	Public WithEvents PathText As System.Windows.Forms.ComboBox
	Public WithEvents PDFStdCombo As System.Windows.Forms.ComboBox
	Public WithEvents PDFGokanCombo As System.Windows.Forms.ComboBox
	Public WithEvents PDFFileNameText As System.Windows.Forms.TextBox
	Public WithEvents _Label14_6 As System.Windows.Forms.Label
	Public WithEvents _Label14_7 As System.Windows.Forms.Label
	Public WithEvents _Label14_0 As System.Windows.Forms.Label
	Public WithEvents Frame9 As System.Windows.Forms.GroupBox
	Public WithEvents PathBrowse As System.Windows.Forms.Button
#End Region
End Class
