Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents EndButton As System.Windows.Forms.Button
    Public WithEvents MonoSamplingCombo As System.Windows.Forms.ComboBox
    Public WithEvents MonoCompressCombo As System.Windows.Forms.ComboBox
    Public WithEvents MonoDPIText As System.Windows.Forms.TextBox
    Public WithEvents _Label15_2 As System.Windows.Forms.Label
    Public WithEvents _Label14_9 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents GrayCompressCombo As System.Windows.Forms.ComboBox
    Public WithEvents GrayDPIText As System.Windows.Forms.TextBox
    Public WithEvents GrayGashitsuCombo As System.Windows.Forms.ComboBox
    Public WithEvents GraySamplingCombo As System.Windows.Forms.ComboBox
    Public WithEvents _Label15_4 As System.Windows.Forms.Label
    Public WithEvents _Label14_1 As System.Windows.Forms.Label
    Public WithEvents _Label15_1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents ColorCompressCombo As System.Windows.Forms.ComboBox
    Public WithEvents ColorGashitsuCombo As System.Windows.Forms.ComboBox
    Public WithEvents ColorDPIText As System.Windows.Forms.TextBox
    Public WithEvents ColorSamplingCombo As System.Windows.Forms.ComboBox
    Public WithEvents _Label15_3 As System.Windows.Forms.Label
    Public WithEvents _Label15_0 As System.Windows.Forms.Label
    Public WithEvents _Label14_5 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents GoPDFCheck As System.Windows.Forms.CheckBox
    Public WithEvents StartButton As System.Windows.Forms.Button
    Public WithEvents VerLabel As System.Windows.Forms.Label
    Public WithEvents BarLabel As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents BarLabel2 As System.Windows.Forms.Label
    Public WithEvents DaishiOption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents Label14 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label15 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label7 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents NameOption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents TypesOption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
End Class
