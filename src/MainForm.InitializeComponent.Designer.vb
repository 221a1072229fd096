Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FromText = New System.Windows.Forms.TextBox
        Me.ToText = New System.Windows.Forms.TextBox
        Me.KetaCombo = New System.Windows.Forms.ComboBox
        Me.TDText = New System.Windows.Forms.TextBox
        Me.TUText = New System.Windows.Forms.TextBox
        Me.TRText = New System.Windows.Forms.TextBox
        Me.TLText = New System.Windows.Forms.TextBox
        Me.UnitCombo = New System.Windows.Forms.ComboBox
        Me.DupY = New System.Windows.Forms.TextBox
        Me.DupX = New System.Windows.Forms.TextBox
        Me.RotText1 = New System.Windows.Forms.TextBox
        Me.RotText2 = New System.Windows.Forms.TextBox
        Me.Y1Text = New System.Windows.Forms.TextBox
        Me.X1Text = New System.Windows.Forms.TextBox
        Me.XText = New System.Windows.Forms.TextBox
        Me.YText = New System.Windows.Forms.TextBox
        Me.WidthText = New System.Windows.Forms.TextBox
        Me.HeightText = New System.Windows.Forms.TextBox
        Me.BleedText = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Frame10 = New System.Windows.Forms.GroupBox
        Me.KugiriText = New System.Windows.Forms.TextBox
        Me.NameText = New System.Windows.Forms.TextBox
        Me.IgnoreNoPageCheck = New System.Windows.Forms.CheckBox
        Me._NameOption_1 = New System.Windows.Forms.RadioButton
        Me._NameOption_0 = New System.Windows.Forms.RadioButton
        Me.Line2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PathDelButton = New System.Windows.Forms.Button
        Me.PathText = New System.Windows.Forms.ComboBox
        Me.Frame9 = New System.Windows.Forms.GroupBox
        Me.PDFStdCombo = New System.Windows.Forms.ComboBox
        Me.PDFGokanCombo = New System.Windows.Forms.ComboBox
        Me.PDFFileNameText = New System.Windows.Forms.TextBox
        Me._Label14_6 = New System.Windows.Forms.Label
        Me._Label14_7 = New System.Windows.Forms.Label
        Me._Label14_0 = New System.Windows.Forms.Label
        Me.PathBrowse = New System.Windows.Forms.Button
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.UseTomboCheck = New System.Windows.Forms.CheckBox
        Me.TomboCombo2 = New System.Windows.Forms.ComboBox
        Me.TomboCombo1 = New System.Windows.Forms.ComboBox
        Me.TomboCheck3 = New System.Windows.Forms.CheckBox
        Me.TomboCheck2 = New System.Windows.Forms.CheckBox
        Me.TomboCheck1 = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.PageInformationCheck = New System.Windows.Forms.CheckBox
        Me.ThumbnailCheck = New System.Windows.Forms.CheckBox
        Me.CropCheck = New System.Windows.Forms.CheckBox
        Me.TextLineArtCheck = New System.Windows.Forms.CheckBox
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.TrimCheck = New System.Windows.Forms.CheckBox
        Me.DupCheck = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me._TypesOption_0 = New System.Windows.Forms.RadioButton
        Me.KakuchoshiText = New System.Windows.Forms.TextBox
        Me._TypesOption_1 = New System.Windows.Forms.RadioButton
        Me.PDFCropCombo = New System.Windows.Forms.ComboBox
        Me._Label7_0 = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me._DaishiOption_1 = New System.Windows.Forms.RadioButton
        Me._DaishiOption_0 = New System.Windows.Forms.RadioButton
        Me.DaishiCombo = New System.Windows.Forms.ComboBox
        Me.MihirakiCheck = New System.Windows.Forms.CheckBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._Label7_1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._Label7_2 = New System.Windows.Forms.Label
        Me._Label7_3 = New System.Windows.Forms.Label
        Me.EndButton = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.MonoSamplingCombo = New System.Windows.Forms.ComboBox
        Me.MonoCompressCombo = New System.Windows.Forms.ComboBox
        Me.MonoDPIText = New System.Windows.Forms.TextBox
        Me._Label15_2 = New System.Windows.Forms.Label
        Me._Label14_9 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.GrayCompressCombo = New System.Windows.Forms.ComboBox
        Me.GrayDPIText = New System.Windows.Forms.TextBox
        Me.GrayGashitsuCombo = New System.Windows.Forms.ComboBox
        Me.GraySamplingCombo = New System.Windows.Forms.ComboBox
        Me._Label15_4 = New System.Windows.Forms.Label
        Me._Label14_1 = New System.Windows.Forms.Label
        Me._Label15_1 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.ColorCompressCombo = New System.Windows.Forms.ComboBox
        Me.ColorGashitsuCombo = New System.Windows.Forms.ComboBox
        Me.ColorDPIText = New System.Windows.Forms.TextBox
        Me.ColorSamplingCombo = New System.Windows.Forms.ComboBox
        Me._Label15_3 = New System.Windows.Forms.Label
        Me._Label15_0 = New System.Windows.Forms.Label
        Me._Label14_5 = New System.Windows.Forms.Label
        Me.GoPDFCheck = New System.Windows.Forms.CheckBox
        Me.StartButton = New System.Windows.Forms.Button
        Me.VerLabel = New System.Windows.Forms.Label
        Me.BarLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BarLabel2 = New System.Windows.Forms.Label
        Me.DaishiOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Label14 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label15 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label7 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.NameOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.TypesOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Frame10.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.DaishiOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NameOption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TypesOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FromText
        '
        Me.FromText.AcceptsReturn = True
        Me.FromText.BackColor = System.Drawing.SystemColors.Window
        Me.FromText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FromText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FromText.Location = New System.Drawing.Point(60, 112)
        Me.FromText.MaxLength = 0
        Me.FromText.Name = "FromText"
        Me.FromText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FromText.Size = New System.Drawing.Size(45, 22)
        Me.FromText.TabIndex = 6
        Me.FromText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.FromText, "開始ページ数（逆順可）")
        '
        'ToText
        '
        Me.ToText.AcceptsReturn = True
        Me.ToText.BackColor = System.Drawing.SystemColors.Window
        Me.ToText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ToText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ToText.Location = New System.Drawing.Point(128, 112)
        Me.ToText.MaxLength = 0
        Me.ToText.Name = "ToText"
        Me.ToText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToText.Size = New System.Drawing.Size(45, 22)
        Me.ToText.TabIndex = 7
        Me.ToText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.ToText, "終了ページ数（逆順可）")
        '
        'KetaCombo
        '
        Me.KetaCombo.BackColor = System.Drawing.SystemColors.Window
        Me.KetaCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.KetaCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KetaCombo.Location = New System.Drawing.Point(236, 64)
        Me.KetaCombo.Name = "KetaCombo"
        Me.KetaCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KetaCombo.Size = New System.Drawing.Size(49, 23)
        Me.KetaCombo.TabIndex = 4
        Me.KetaCombo.Text = "Combo1"
        Me.ToolTip1.SetToolTip(Me.KetaCombo, "ページ数の桁数")
        '
        'TDText
        '
        Me.TDText.AcceptsReturn = True
        Me.TDText.BackColor = System.Drawing.SystemColors.Window
        Me.TDText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TDText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TDText.Location = New System.Drawing.Point(228, 72)
        Me.TDText.MaxLength = 0
        Me.TDText.Name = "TDText"
        Me.TDText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TDText.Size = New System.Drawing.Size(57, 22)
        Me.TDText.TabIndex = 31
        Me.TDText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.TDText, "台紙に対するトリム量(下)")
        '
        'TUText
        '
        Me.TUText.AcceptsReturn = True
        Me.TUText.BackColor = System.Drawing.SystemColors.Window
        Me.TUText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TUText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TUText.Location = New System.Drawing.Point(148, 72)
        Me.TUText.MaxLength = 0
        Me.TUText.Name = "TUText"
        Me.TUText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TUText.Size = New System.Drawing.Size(57, 22)
        Me.TUText.TabIndex = 30
        Me.TUText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.TUText, "台紙に対するトリム量(上)")
        '
        'TRText
        '
        Me.TRText.AcceptsReturn = True
        Me.TRText.BackColor = System.Drawing.SystemColors.Window
        Me.TRText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TRText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TRText.Location = New System.Drawing.Point(228, 48)
        Me.TRText.MaxLength = 0
        Me.TRText.Name = "TRText"
        Me.TRText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TRText.Size = New System.Drawing.Size(57, 22)
        Me.TRText.TabIndex = 29
        Me.TRText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.TRText, "台紙に対するトリム量(右)")
        '
        'TLText
        '
        Me.TLText.AcceptsReturn = True
        Me.TLText.BackColor = System.Drawing.SystemColors.Window
        Me.TLText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TLText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TLText.Location = New System.Drawing.Point(148, 48)
        Me.TLText.MaxLength = 0
        Me.TLText.Name = "TLText"
        Me.TLText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TLText.Size = New System.Drawing.Size(57, 22)
        Me.TLText.TabIndex = 28
        Me.TLText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.TLText, "台紙に対するトリム量(左)")
        '
        'UnitCombo
        '
        Me.UnitCombo.BackColor = System.Drawing.SystemColors.Window
        Me.UnitCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitCombo.Location = New System.Drawing.Point(96, 20)
        Me.UnitCombo.Name = "UnitCombo"
        Me.UnitCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitCombo.Size = New System.Drawing.Size(73, 23)
        Me.UnitCombo.TabIndex = 26
        Me.UnitCombo.Text = "Combo1"
        Me.ToolTip1.SetToolTip(Me.UnitCombo, "この単位系が全ての数値に影響します")
        '
        'DupY
        '
        Me.DupY.AcceptsReturn = True
        Me.DupY.BackColor = System.Drawing.SystemColors.Window
        Me.DupY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DupY.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DupY.Location = New System.Drawing.Point(228, 96)
        Me.DupY.MaxLength = 0
        Me.DupY.Name = "DupY"
        Me.DupY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DupY.Size = New System.Drawing.Size(57, 22)
        Me.DupY.TabIndex = 34
        Me.DupY.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.DupY, "二重化でのシフト量(Y)")
        '
        'DupX
        '
        Me.DupX.AcceptsReturn = True
        Me.DupX.BackColor = System.Drawing.SystemColors.Window
        Me.DupX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DupX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DupX.Location = New System.Drawing.Point(148, 96)
        Me.DupX.MaxLength = 0
        Me.DupX.Name = "DupX"
        Me.DupX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DupX.Size = New System.Drawing.Size(57, 22)
        Me.DupX.TabIndex = 33
        Me.DupX.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.DupX, "二重化でのシフト量(X)")
        '
        'RotText1
        '
        Me.RotText1.AcceptsReturn = True
        Me.RotText1.BackColor = System.Drawing.SystemColors.Window
        Me.RotText1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RotText1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RotText1.Location = New System.Drawing.Point(156, 184)
        Me.RotText1.MaxLength = 0
        Me.RotText1.Name = "RotText1"
        Me.RotText1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RotText1.Size = New System.Drawing.Size(49, 22)
        Me.RotText1.TabIndex = 24
        Me.RotText1.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.RotText1, "奇数ページでの配置角度(X)")
        '
        'RotText2
        '
        Me.RotText2.AcceptsReturn = True
        Me.RotText2.BackColor = System.Drawing.SystemColors.Window
        Me.RotText2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RotText2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RotText2.Location = New System.Drawing.Point(236, 184)
        Me.RotText2.MaxLength = 0
        Me.RotText2.Name = "RotText2"
        Me.RotText2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RotText2.Size = New System.Drawing.Size(49, 22)
        Me.RotText2.TabIndex = 25
        Me.RotText2.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.RotText2, "偶数ページでの配置角度(X)")
        '
        'Y1Text
        '
        Me.Y1Text.AcceptsReturn = True
        Me.Y1Text.BackColor = System.Drawing.SystemColors.Window
        Me.Y1Text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Y1Text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Y1Text.Location = New System.Drawing.Point(236, 160)
        Me.Y1Text.MaxLength = 0
        Me.Y1Text.Name = "Y1Text"
        Me.Y1Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Y1Text.Size = New System.Drawing.Size(49, 22)
        Me.Y1Text.TabIndex = 23
        Me.Y1Text.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.Y1Text, "偶数ページでの配置位置(Y)")
        '
        'X1Text
        '
        Me.X1Text.AcceptsReturn = True
        Me.X1Text.BackColor = System.Drawing.SystemColors.Window
        Me.X1Text.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.X1Text.ForeColor = System.Drawing.SystemColors.WindowText
        Me.X1Text.Location = New System.Drawing.Point(156, 160)
        Me.X1Text.MaxLength = 0
        Me.X1Text.Name = "X1Text"
        Me.X1Text.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.X1Text.Size = New System.Drawing.Size(49, 22)
        Me.X1Text.TabIndex = 22
        Me.X1Text.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.X1Text, "偶数ページでの配置位置(X)")
        '
        'XText
        '
        Me.XText.AcceptsReturn = True
        Me.XText.BackColor = System.Drawing.SystemColors.Window
        Me.XText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.XText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XText.Location = New System.Drawing.Point(156, 136)
        Me.XText.MaxLength = 0
        Me.XText.Name = "XText"
        Me.XText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.XText.Size = New System.Drawing.Size(49, 22)
        Me.XText.TabIndex = 20
        Me.XText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.XText, "奇数ページでの配置位置(X)")
        '
        'YText
        '
        Me.YText.AcceptsReturn = True
        Me.YText.BackColor = System.Drawing.SystemColors.Window
        Me.YText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.YText.Location = New System.Drawing.Point(236, 136)
        Me.YText.MaxLength = 0
        Me.YText.Name = "YText"
        Me.YText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.YText.Size = New System.Drawing.Size(49, 22)
        Me.YText.TabIndex = 21
        Me.YText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.YText, "奇数ページでの配置位置(Y)")
        '
        'WidthText
        '
        Me.WidthText.AcceptsReturn = True
        Me.WidthText.BackColor = System.Drawing.SystemColors.Window
        Me.WidthText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.WidthText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.WidthText.Location = New System.Drawing.Point(124, 84)
        Me.WidthText.MaxLength = 0
        Me.WidthText.Name = "WidthText"
        Me.WidthText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WidthText.Size = New System.Drawing.Size(57, 22)
        Me.WidthText.TabIndex = 17
        Me.WidthText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.WidthText, "カスタム使用時の幅")
        '
        'HeightText
        '
        Me.HeightText.AcceptsReturn = True
        Me.HeightText.BackColor = System.Drawing.SystemColors.Window
        Me.HeightText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HeightText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HeightText.Location = New System.Drawing.Point(208, 84)
        Me.HeightText.MaxLength = 0
        Me.HeightText.Name = "HeightText"
        Me.HeightText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HeightText.Size = New System.Drawing.Size(57, 22)
        Me.HeightText.TabIndex = 18
        Me.HeightText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.HeightText, "カスタム使用時の高さ")
        '
        'BleedText
        '
        Me.BleedText.AcceptsReturn = True
        Me.BleedText.BackColor = System.Drawing.SystemColors.Window
        Me.BleedText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.BleedText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BleedText.Location = New System.Drawing.Point(92, 108)
        Me.BleedText.MaxLength = 0
        Me.BleedText.Name = "BleedText"
        Me.BleedText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BleedText.Size = New System.Drawing.Size(61, 22)
        Me.BleedText.TabIndex = 19
        Me.BleedText.Text = "Text1"
        Me.ToolTip1.SetToolTip(Me.BleedText, "４辺同一サイズ")
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(132, 188)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(21, 17)
        Me.Label29.TabIndex = 102
        Me.Label29.Text = "奇"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label29, "左上を基準とした配置座標")
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(212, 188)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(21, 17)
        Me.Label28.TabIndex = 101
        Me.Label28.Text = "偶"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label28, "左上を基準とした配置座標")
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(12, 184)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(97, 17)
        Me.Label27.TabIndex = 100
        Me.Label27.Text = "回転角度゜"
        Me.ToolTip1.SetToolTip(Me.Label27, "左上を基準とした配置座標")
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(112, 164)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(21, 17)
        Me.Label26.TabIndex = 99
        Me.Label26.Text = "偶"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label26, "左上を基準とした配置座標")
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(112, 140)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(21, 17)
        Me.Label23.TabIndex = 96
        Me.Label23.Text = "奇"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label23, "左上を基準とした配置座標")
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(16, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(97, 17)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "（左上原点）"
        Me.ToolTip1.SetToolTip(Me.Label22, "左上を基準とした配置座標")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(12, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(97, 17)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "配置位置"
        Me.ToolTip1.SetToolTip(Me.Label8, "左上を基準とした配置座標")
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.FromText)
        Me.Frame10.Controls.Add(Me.ToText)
        Me.Frame10.Controls.Add(Me.KetaCombo)
        Me.Frame10.Controls.Add(Me.KugiriText)
        Me.Frame10.Controls.Add(Me.NameText)
        Me.Frame10.Controls.Add(Me.IgnoreNoPageCheck)
        Me.Frame10.Controls.Add(Me._NameOption_1)
        Me.Frame10.Controls.Add(Me._NameOption_0)
        Me.Frame10.Controls.Add(Me.Line2)
        Me.Frame10.Controls.Add(Me.Label4)
        Me.Frame10.Controls.Add(Me.Label6)
        Me.Frame10.Controls.Add(Me.Label3)
        Me.Frame10.Controls.Add(Me.Label5)
        Me.Frame10.Controls.Add(Me.Label2)
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(8, 52)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(293, 141)
        Me.Frame10.TabIndex = 114
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "配置ファイル名"
        '
        'KugiriText
        '
        Me.KugiriText.AcceptsReturn = True
        Me.KugiriText.BackColor = System.Drawing.SystemColors.Window
        Me.KugiriText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KugiriText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KugiriText.Location = New System.Drawing.Point(124, 64)
        Me.KugiriText.MaxLength = 0
        Me.KugiriText.Name = "KugiriText"
        Me.KugiriText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KugiriText.Size = New System.Drawing.Size(73, 22)
        Me.KugiriText.TabIndex = 3
        Me.KugiriText.Text = "Text1"
        '
        'NameText
        '
        Me.NameText.AcceptsReturn = True
        Me.NameText.BackColor = System.Drawing.SystemColors.Window
        Me.NameText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NameText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NameText.Location = New System.Drawing.Point(40, 40)
        Me.NameText.MaxLength = 0
        Me.NameText.Name = "NameText"
        Me.NameText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NameText.Size = New System.Drawing.Size(245, 22)
        Me.NameText.TabIndex = 2
        Me.NameText.Text = "Text1"
        '
        'IgnoreNoPageCheck
        '
        Me.IgnoreNoPageCheck.BackColor = System.Drawing.SystemColors.Control
        Me.IgnoreNoPageCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.IgnoreNoPageCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IgnoreNoPageCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IgnoreNoPageCheck.Location = New System.Drawing.Point(192, 120)
        Me.IgnoreNoPageCheck.Name = "IgnoreNoPageCheck"
        Me.IgnoreNoPageCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IgnoreNoPageCheck.Size = New System.Drawing.Size(97, 17)
        Me.IgnoreNoPageCheck.TabIndex = 8
        Me.IgnoreNoPageCheck.Text = "ない頁は無視"
        Me.IgnoreNoPageCheck.UseVisualStyleBackColor = False
        '
        '_NameOption_1
        '
        Me._NameOption_1.BackColor = System.Drawing.SystemColors.Control
        Me._NameOption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._NameOption_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NameOption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NameOption.SetIndex(Me._NameOption_1, CType(1, Short))
        Me._NameOption_1.Location = New System.Drawing.Point(20, 84)
        Me._NameOption_1.Name = "_NameOption_1"
        Me._NameOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NameOption_1.Size = New System.Drawing.Size(101, 21)
        Me._NameOption_1.TabIndex = 5
        Me._NameOption_1.TabStop = True
        Me._NameOption_1.Text = "先頭が頁数"
        Me._NameOption_1.UseVisualStyleBackColor = False
        '
        '_NameOption_0
        '
        Me._NameOption_0.BackColor = System.Drawing.SystemColors.Control
        Me._NameOption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._NameOption_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NameOption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NameOption.SetIndex(Me._NameOption_0, CType(0, Short))
        Me._NameOption_0.Location = New System.Drawing.Point(20, 16)
        Me._NameOption_0.Name = "_NameOption_0"
        Me._NameOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NameOption_0.Size = New System.Drawing.Size(69, 24)
        Me._NameOption_0.TabIndex = 1
        Me._NameOption_0.TabStop = True
        Me._NameOption_0.Text = "指定"
        Me._NameOption_0.UseVisualStyleBackColor = False
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line2.Location = New System.Drawing.Point(8, 108)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(276, 1)
        Me.Line2.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(108, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "～"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(20, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "頁数"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(196, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 117
        Me.Label3.Text = "桁数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(36, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(85, 13)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "番号区切り文字"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(92, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(189, 13)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "ページ番号を除く、共通ファイル名"
        '
        'PathDelButton
        '
        Me.PathDelButton.BackColor = System.Drawing.SystemColors.Control
        Me.PathDelButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathDelButton.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PathDelButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PathDelButton.Location = New System.Drawing.Point(564, 24)
        Me.PathDelButton.Name = "PathDelButton"
        Me.PathDelButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathDelButton.Size = New System.Drawing.Size(37, 25)
        Me.PathDelButton.TabIndex = 62
        Me.PathDelButton.Text = "削除"
        Me.PathDelButton.UseVisualStyleBackColor = False
        '
        'PathText
        '
        Me.PathText.BackColor = System.Drawing.SystemColors.Window
        Me.PathText.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathText.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PathText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PathText.Location = New System.Drawing.Point(16, 28)
        Me.PathText.Name = "PathText"
        Me.PathText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathText.Size = New System.Drawing.Size(545, 20)
        Me.PathText.TabIndex = 0
        Me.PathText.Text = "Combo1"
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.PDFStdCombo)
        Me.Frame9.Controls.Add(Me.PDFGokanCombo)
        Me.Frame9.Controls.Add(Me.PDFFileNameText)
        Me.Frame9.Controls.Add(Me._Label14_6)
        Me.Frame9.Controls.Add(Me._Label14_7)
        Me.Frame9.Controls.Add(Me._Label14_0)
        Me.Frame9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame9.Location = New System.Drawing.Point(340, 116)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(305, 85)
        Me.Frame9.TabIndex = 110
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "出力形式"
        '
        'PDFStdCombo
        '
        Me.PDFStdCombo.BackColor = System.Drawing.SystemColors.Window
        Me.PDFStdCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PDFStdCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PDFStdCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PDFStdCombo.Location = New System.Drawing.Point(112, 36)
        Me.PDFStdCombo.Name = "PDFStdCombo"
        Me.PDFStdCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDFStdCombo.Size = New System.Drawing.Size(165, 20)
        Me.PDFStdCombo.TabIndex = 37
        Me.PDFStdCombo.Text = "Combo1"
        '
        'PDFGokanCombo
        '
        Me.PDFGokanCombo.BackColor = System.Drawing.SystemColors.Window
        Me.PDFGokanCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PDFGokanCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PDFGokanCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PDFGokanCombo.Location = New System.Drawing.Point(112, 60)
        Me.PDFGokanCombo.Name = "PDFGokanCombo"
        Me.PDFGokanCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDFGokanCombo.Size = New System.Drawing.Size(165, 20)
        Me.PDFGokanCombo.TabIndex = 38
        Me.PDFGokanCombo.Text = "Combo1"
        '
        'PDFFileNameText
        '
        Me.PDFFileNameText.AcceptsReturn = True
        Me.PDFFileNameText.BackColor = System.Drawing.SystemColors.Window
        Me.PDFFileNameText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PDFFileNameText.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PDFFileNameText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PDFFileNameText.Location = New System.Drawing.Point(112, 12)
        Me.PDFFileNameText.MaxLength = 0
        Me.PDFFileNameText.Name = "PDFFileNameText"
        Me.PDFFileNameText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDFFileNameText.Size = New System.Drawing.Size(185, 19)
        Me.PDFFileNameText.TabIndex = 36
        Me.PDFFileNameText.Text = "Text1"
        '
        '_Label14_6
        '
        Me._Label14_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_6, CType(6, Short))
        Me._Label14_6.Location = New System.Drawing.Point(64, 38)
        Me._Label14_6.Name = "_Label14_6"
        Me._Label14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_6.Size = New System.Drawing.Size(45, 14)
        Me._Label14_6.TabIndex = 113
        Me._Label14_6.Text = "標準"
        Me._Label14_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label14_7
        '
        Me._Label14_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_7, CType(7, Short))
        Me._Label14_7.Location = New System.Drawing.Point(52, 62)
        Me._Label14_7.Name = "_Label14_7"
        Me._Label14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_7.Size = New System.Drawing.Size(57, 14)
        Me._Label14_7.TabIndex = 112
        Me._Label14_7.Text = "互換性"
        Me._Label14_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label14_0
        '
        Me._Label14_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_0, CType(0, Short))
        Me._Label14_0.Location = New System.Drawing.Point(4, 14)
        Me._Label14_0.Name = "_Label14_0"
        Me._Label14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_0.Size = New System.Drawing.Size(105, 14)
        Me._Label14_0.TabIndex = 111
        Me._Label14_0.Text = "出力ファイル名"
        Me._Label14_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PathBrowse
        '
        Me.PathBrowse.BackColor = System.Drawing.SystemColors.Control
        Me.PathBrowse.Cursor = System.Windows.Forms.Cursors.Default
        Me.PathBrowse.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PathBrowse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PathBrowse.Location = New System.Drawing.Point(608, 24)
        Me.PathBrowse.Name = "PathBrowse"
        Me.PathBrowse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PathBrowse.Size = New System.Drawing.Size(37, 25)
        Me.PathBrowse.TabIndex = 63
        Me.PathBrowse.Text = "参照"
        Me.PathBrowse.UseVisualStyleBackColor = False
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.UseTomboCheck)
        Me.Frame8.Controls.Add(Me.TomboCombo2)
        Me.Frame8.Controls.Add(Me.TomboCombo1)
        Me.Frame8.Controls.Add(Me.TomboCheck3)
        Me.Frame8.Controls.Add(Me.TomboCheck2)
        Me.Frame8.Controls.Add(Me.TomboCheck1)
        Me.Frame8.Controls.Add(Me.Label31)
        Me.Frame8.Controls.Add(Me.Label30)
        Me.Frame8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame8.Location = New System.Drawing.Point(340, 532)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(305, 85)
        Me.Frame8.TabIndex = 106
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "トンボ"
        '
        'UseTomboCheck
        '
        Me.UseTomboCheck.BackColor = System.Drawing.SystemColors.Control
        Me.UseTomboCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.UseTomboCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.UseTomboCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UseTomboCheck.Location = New System.Drawing.Point(24, 16)
        Me.UseTomboCheck.Name = "UseTomboCheck"
        Me.UseTomboCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UseTomboCheck.Size = New System.Drawing.Size(113, 16)
        Me.UseTomboCheck.TabIndex = 54
        Me.UseTomboCheck.Text = "トンボをつける"
        Me.UseTomboCheck.UseVisualStyleBackColor = False
        '
        'TomboCombo2
        '
        Me.TomboCombo2.BackColor = System.Drawing.SystemColors.Window
        Me.TomboCombo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TomboCombo2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TomboCombo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TomboCombo2.Location = New System.Drawing.Point(200, 56)
        Me.TomboCombo2.Name = "TomboCombo2"
        Me.TomboCombo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TomboCombo2.Size = New System.Drawing.Size(97, 20)
        Me.TomboCombo2.TabIndex = 59
        Me.TomboCombo2.Text = "Combo1"
        '
        'TomboCombo1
        '
        Me.TomboCombo1.BackColor = System.Drawing.SystemColors.Window
        Me.TomboCombo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TomboCombo1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TomboCombo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TomboCombo1.Location = New System.Drawing.Point(60, 56)
        Me.TomboCombo1.Name = "TomboCombo1"
        Me.TomboCombo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TomboCombo1.Size = New System.Drawing.Size(101, 20)
        Me.TomboCombo1.TabIndex = 58
        Me.TomboCombo1.Text = "Combo1"
        '
        'TomboCheck3
        '
        Me.TomboCheck3.BackColor = System.Drawing.SystemColors.Control
        Me.TomboCheck3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TomboCheck3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TomboCheck3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TomboCheck3.Location = New System.Drawing.Point(196, 36)
        Me.TomboCheck3.Name = "TomboCheck3"
        Me.TomboCheck3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TomboCheck3.Size = New System.Drawing.Size(101, 16)
        Me.TomboCheck3.TabIndex = 57
        Me.TomboCheck3.Text = "センタートンボ"
        Me.TomboCheck3.UseVisualStyleBackColor = False
        '
        'TomboCheck2
        '
        Me.TomboCheck2.BackColor = System.Drawing.SystemColors.Control
        Me.TomboCheck2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TomboCheck2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TomboCheck2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TomboCheck2.Location = New System.Drawing.Point(116, 36)
        Me.TomboCheck2.Name = "TomboCheck2"
        Me.TomboCheck2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TomboCheck2.Size = New System.Drawing.Size(77, 16)
        Me.TomboCheck2.TabIndex = 56
        Me.TomboCheck2.Text = "外トンボ"
        Me.TomboCheck2.UseVisualStyleBackColor = False
        '
        'TomboCheck1
        '
        Me.TomboCheck1.BackColor = System.Drawing.SystemColors.Control
        Me.TomboCheck1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TomboCheck1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TomboCheck1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TomboCheck1.Location = New System.Drawing.Point(36, 36)
        Me.TomboCheck1.Name = "TomboCheck1"
        Me.TomboCheck1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TomboCheck1.Size = New System.Drawing.Size(77, 16)
        Me.TomboCheck1.TabIndex = 55
        Me.TomboCheck1.Text = "内トンボ"
        Me.TomboCheck1.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(160, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(37, 13)
        Me.Label31.TabIndex = 108
        Me.Label31.Text = "太さ："
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(20, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(37, 13)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "種類："
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.PageInformationCheck)
        Me.Frame7.Controls.Add(Me.ThumbnailCheck)
        Me.Frame7.Controls.Add(Me.CropCheck)
        Me.Frame7.Controls.Add(Me.TextLineArtCheck)
        Me.Frame7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(340, 432)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(305, 97)
        Me.Frame7.TabIndex = 105
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "オプション"
        '
        'PageInformationCheck
        '
        Me.PageInformationCheck.BackColor = System.Drawing.SystemColors.Control
        Me.PageInformationCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.PageInformationCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PageInformationCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PageInformationCheck.Location = New System.Drawing.Point(24, 76)
        Me.PageInformationCheck.Name = "PageInformationCheck"
        Me.PageInformationCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PageInformationCheck.Size = New System.Drawing.Size(229, 16)
        Me.PageInformationCheck.TabIndex = 53
        Me.PageInformationCheck.Text = "ページ情報を付加"
        Me.PageInformationCheck.UseVisualStyleBackColor = False
        '
        'ThumbnailCheck
        '
        Me.ThumbnailCheck.BackColor = System.Drawing.SystemColors.Control
        Me.ThumbnailCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThumbnailCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ThumbnailCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThumbnailCheck.Location = New System.Drawing.Point(24, 56)
        Me.ThumbnailCheck.Name = "ThumbnailCheck"
        Me.ThumbnailCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThumbnailCheck.Size = New System.Drawing.Size(229, 16)
        Me.ThumbnailCheck.TabIndex = 52
        Me.ThumbnailCheck.Text = "ページサムネールを埋め込み"
        Me.ThumbnailCheck.UseVisualStyleBackColor = False
        '
        'CropCheck
        '
        Me.CropCheck.BackColor = System.Drawing.SystemColors.Control
        Me.CropCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.CropCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CropCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CropCheck.Location = New System.Drawing.Point(24, 36)
        Me.CropCheck.Name = "CropCheck"
        Me.CropCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CropCheck.Size = New System.Drawing.Size(229, 16)
        Me.CropCheck.TabIndex = 51
        Me.CropCheck.Text = "画像データをフレームにクロップ"
        Me.CropCheck.UseVisualStyleBackColor = False
        '
        'TextLineArtCheck
        '
        Me.TextLineArtCheck.BackColor = System.Drawing.SystemColors.Control
        Me.TextLineArtCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextLineArtCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextLineArtCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextLineArtCheck.Location = New System.Drawing.Point(24, 16)
        Me.TextLineArtCheck.Name = "TextLineArtCheck"
        Me.TextLineArtCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextLineArtCheck.Size = New System.Drawing.Size(229, 16)
        Me.TextLineArtCheck.TabIndex = 50
        Me.TextLineArtCheck.Text = "テキスト及びラインアートの圧縮"
        Me.TextLineArtCheck.UseVisualStyleBackColor = False
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.TDText)
        Me.Frame6.Controls.Add(Me.TUText)
        Me.Frame6.Controls.Add(Me.TRText)
        Me.Frame6.Controls.Add(Me.TLText)
        Me.Frame6.Controls.Add(Me.TrimCheck)
        Me.Frame6.Controls.Add(Me.UnitCombo)
        Me.Frame6.Controls.Add(Me.DupY)
        Me.Frame6.Controls.Add(Me.DupX)
        Me.Frame6.Controls.Add(Me.DupCheck)
        Me.Frame6.Controls.Add(Me.Label21)
        Me.Frame6.Controls.Add(Me.Label20)
        Me.Frame6.Controls.Add(Me.Label19)
        Me.Frame6.Controls.Add(Me.Label18)
        Me.Frame6.Controls.Add(Me.Label13)
        Me.Frame6.Controls.Add(Me.Label17)
        Me.Frame6.Controls.Add(Me.Label16)
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(8, 488)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(293, 129)
        Me.Frame6.TabIndex = 87
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "配置オプション"
        '
        'TrimCheck
        '
        Me.TrimCheck.BackColor = System.Drawing.SystemColors.Control
        Me.TrimCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.TrimCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TrimCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TrimCheck.Location = New System.Drawing.Point(15, 52)
        Me.TrimCheck.Name = "TrimCheck"
        Me.TrimCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrimCheck.Size = New System.Drawing.Size(111, 21)
        Me.TrimCheck.TabIndex = 27
        Me.TrimCheck.Text = "トリミングする"
        Me.TrimCheck.UseVisualStyleBackColor = False
        '
        'DupCheck
        '
        Me.DupCheck.BackColor = System.Drawing.SystemColors.Control
        Me.DupCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.DupCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DupCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DupCheck.Location = New System.Drawing.Point(16, 100)
        Me.DupCheck.Name = "DupCheck"
        Me.DupCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DupCheck.Size = New System.Drawing.Size(101, 23)
        Me.DupCheck.TabIndex = 32
        Me.DupCheck.Text = "二重化する"
        Me.DupCheck.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(125, 76)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(21, 17)
        Me.Label21.TabIndex = 94
        Me.Label21.Text = "上"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(205, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(21, 17)
        Me.Label20.TabIndex = 93
        Me.Label20.Text = "下"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(125, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(21, 17)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "左"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(205, 52)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(21, 17)
        Me.Label18.TabIndex = 91
        Me.Label18.Text = "右"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(16, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(61, 17)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "単位系"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(125, 100)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(21, 17)
        Me.Label17.TabIndex = 89
        Me.Label17.Text = "Ｘ"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(205, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(21, 17)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "Ｙ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me._TypesOption_0)
        Me.Frame5.Controls.Add(Me.KakuchoshiText)
        Me.Frame5.Controls.Add(Me._TypesOption_1)
        Me.Frame5.Controls.Add(Me.PDFCropCombo)
        Me.Frame5.Controls.Add(Me._Label7_0)
        Me.Frame5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(8, 196)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(293, 69)
        Me.Frame5.TabIndex = 85
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "配置ファイル形式"
        '
        '_TypesOption_0
        '
        Me._TypesOption_0.BackColor = System.Drawing.SystemColors.Control
        Me._TypesOption_0.Checked = True
        Me._TypesOption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._TypesOption_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TypesOption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TypesOption.SetIndex(Me._TypesOption_0, CType(0, Short))
        Me._TypesOption_0.Location = New System.Drawing.Point(16, 20)
        Me._TypesOption_0.Name = "_TypesOption_0"
        Me._TypesOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TypesOption_0.Size = New System.Drawing.Size(61, 19)
        Me._TypesOption_0.TabIndex = 9
        Me._TypesOption_0.TabStop = True
        Me._TypesOption_0.Text = "PDF"
        Me._TypesOption_0.UseVisualStyleBackColor = False
        '
        'KakuchoshiText
        '
        Me.KakuchoshiText.AcceptsReturn = True
        Me.KakuchoshiText.BackColor = System.Drawing.SystemColors.Window
        Me.KakuchoshiText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KakuchoshiText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KakuchoshiText.Location = New System.Drawing.Point(156, 40)
        Me.KakuchoshiText.MaxLength = 0
        Me.KakuchoshiText.Name = "KakuchoshiText"
        Me.KakuchoshiText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KakuchoshiText.Size = New System.Drawing.Size(49, 20)
        Me.KakuchoshiText.TabIndex = 12
        Me.KakuchoshiText.Text = "Text1"
        '
        '_TypesOption_1
        '
        Me._TypesOption_1.BackColor = System.Drawing.SystemColors.Control
        Me._TypesOption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._TypesOption_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._TypesOption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TypesOption.SetIndex(Me._TypesOption_1, CType(1, Short))
        Me._TypesOption_1.Location = New System.Drawing.Point(16, 44)
        Me._TypesOption_1.Name = "_TypesOption_1"
        Me._TypesOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TypesOption_1.Size = New System.Drawing.Size(69, 22)
        Me._TypesOption_1.TabIndex = 11
        Me._TypesOption_1.TabStop = True
        Me._TypesOption_1.Text = "その他"
        Me._TypesOption_1.UseVisualStyleBackColor = False
        '
        'PDFCropCombo
        '
        Me.PDFCropCombo.BackColor = System.Drawing.SystemColors.Window
        Me.PDFCropCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.PDFCropCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PDFCropCombo.Location = New System.Drawing.Point(100, 16)
        Me.PDFCropCombo.Name = "PDFCropCombo"
        Me.PDFCropCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PDFCropCombo.Size = New System.Drawing.Size(105, 21)
        Me.PDFCropCombo.TabIndex = 10
        Me.PDFCropCombo.Text = "Combo1"
        '
        '_Label7_0
        '
        Me._Label7_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_0, CType(0, Short))
        Me._Label7_0.Location = New System.Drawing.Point(88, 44)
        Me._Label7_0.Name = "_Label7_0"
        Me._Label7_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_0.Size = New System.Drawing.Size(57, 17)
        Me._Label7_0.TabIndex = 86
        Me._Label7_0.Text = "拡張子"
        Me._Label7_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.RotText1)
        Me.Frame4.Controls.Add(Me.RotText2)
        Me.Frame4.Controls.Add(Me.Y1Text)
        Me.Frame4.Controls.Add(Me.X1Text)
        Me.Frame4.Controls.Add(Me._DaishiOption_1)
        Me.Frame4.Controls.Add(Me._DaishiOption_0)
        Me.Frame4.Controls.Add(Me.XText)
        Me.Frame4.Controls.Add(Me.YText)
        Me.Frame4.Controls.Add(Me.DaishiCombo)
        Me.Frame4.Controls.Add(Me.WidthText)
        Me.Frame4.Controls.Add(Me.HeightText)
        Me.Frame4.Controls.Add(Me.MihirakiCheck)
        Me.Frame4.Controls.Add(Me.BleedText)
        Me.Frame4.Controls.Add(Me.Label29)
        Me.Frame4.Controls.Add(Me.Label28)
        Me.Frame4.Controls.Add(Me.Label27)
        Me.Frame4.Controls.Add(Me.Label26)
        Me.Frame4.Controls.Add(Me.Label25)
        Me.Frame4.Controls.Add(Me.Label24)
        Me.Frame4.Controls.Add(Me.Label23)
        Me.Frame4.Controls.Add(Me.Label22)
        Me.Frame4.Controls.Add(Me.Label8)
        Me.Frame4.Controls.Add(Me.Label9)
        Me.Frame4.Controls.Add(Me.Label10)
        Me.Frame4.Controls.Add(Me.Line1)
        Me.Frame4.Controls.Add(Me._Label7_1)
        Me.Frame4.Controls.Add(Me.Label11)
        Me.Frame4.Controls.Add(Me.Label12)
        Me.Frame4.Controls.Add(Me._Label7_2)
        Me.Frame4.Controls.Add(Me._Label7_3)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 268)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(293, 217)
        Me.Frame4.TabIndex = 76
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "配置用台紙"
        '
        '_DaishiOption_1
        '
        Me._DaishiOption_1.BackColor = System.Drawing.SystemColors.Control
        Me._DaishiOption_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._DaishiOption_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DaishiOption_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DaishiOption.SetIndex(Me._DaishiOption_1, CType(1, Short))
        Me._DaishiOption_1.Location = New System.Drawing.Point(15, 39)
        Me._DaishiOption_1.Name = "_DaishiOption_1"
        Me._DaishiOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DaishiOption_1.Size = New System.Drawing.Size(121, 18)
        Me._DaishiOption_1.TabIndex = 14
        Me._DaishiOption_1.TabStop = True
        Me._DaishiOption_1.Text = "新規作成"
        Me._DaishiOption_1.UseVisualStyleBackColor = False
        '
        '_DaishiOption_0
        '
        Me._DaishiOption_0.BackColor = System.Drawing.SystemColors.Control
        Me._DaishiOption_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._DaishiOption_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._DaishiOption_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DaishiOption.SetIndex(Me._DaishiOption_0, CType(0, Short))
        Me._DaishiOption_0.Location = New System.Drawing.Point(15, 17)
        Me._DaishiOption_0.Name = "_DaishiOption_0"
        Me._DaishiOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._DaishiOption_0.Size = New System.Drawing.Size(221, 26)
        Me._DaishiOption_0.TabIndex = 13
        Me._DaishiOption_0.TabStop = True
        Me._DaishiOption_0.Text = "既存（今開いているファイル）"
        Me._DaishiOption_0.UseVisualStyleBackColor = False
        '
        'DaishiCombo
        '
        Me.DaishiCombo.BackColor = System.Drawing.SystemColors.Window
        Me.DaishiCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.DaishiCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DaishiCombo.Location = New System.Drawing.Point(92, 60)
        Me.DaishiCombo.Name = "DaishiCombo"
        Me.DaishiCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DaishiCombo.Size = New System.Drawing.Size(81, 23)
        Me.DaishiCombo.TabIndex = 15
        Me.DaishiCombo.Text = "Combo1"
        '
        'MihirakiCheck
        '
        Me.MihirakiCheck.BackColor = System.Drawing.SystemColors.Control
        Me.MihirakiCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.MihirakiCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MihirakiCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MihirakiCheck.Location = New System.Drawing.Point(188, 60)
        Me.MihirakiCheck.Name = "MihirakiCheck"
        Me.MihirakiCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MihirakiCheck.Size = New System.Drawing.Size(85, 21)
        Me.MihirakiCheck.TabIndex = 16
        Me.MihirakiCheck.Text = "見開き"
        Me.MihirakiCheck.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(212, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(21, 17)
        Me.Label25.TabIndex = 98
        Me.Label25.Text = "Y"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(132, 164)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(21, 17)
        Me.Label24.TabIndex = 97
        Me.Label24.Text = "X"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(132, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(21, 17)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "X"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(212, 140)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(21, 17)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "Y"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(8, 132)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(276, 1)
        Me.Line1.TabIndex = 103
        '
        '_Label7_1
        '
        Me._Label7_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_1, CType(1, Short))
        Me._Label7_1.Location = New System.Drawing.Point(36, 64)
        Me._Label7_1.Name = "_Label7_1"
        Me._Label7_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_1.Size = New System.Drawing.Size(53, 17)
        Me._Label7_1.TabIndex = 81
        Me._Label7_1.Text = "サイズ"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(184, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(21, 17)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "Y"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(100, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(21, 17)
        Me.Label12.TabIndex = 79
        Me.Label12.Text = "X"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label7_2
        '
        Me._Label7_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_2, CType(2, Short))
        Me._Label7_2.Location = New System.Drawing.Point(16, 88)
        Me._Label7_2.Name = "_Label7_2"
        Me._Label7_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_2.Size = New System.Drawing.Size(81, 17)
        Me._Label7_2.TabIndex = 78
        Me._Label7_2.Text = "カスタム"
        Me._Label7_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label7_3
        '
        Me._Label7_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label7_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label7_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label7_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.SetIndex(Me._Label7_3, CType(3, Short))
        Me._Label7_3.Location = New System.Drawing.Point(12, 112)
        Me._Label7_3.Name = "_Label7_3"
        Me._Label7_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label7_3.Size = New System.Drawing.Size(77, 17)
        Me._Label7_3.TabIndex = 77
        Me._Label7_3.Text = "裁ち落とし"
        '
        'EndButton
        '
        Me.EndButton.BackColor = System.Drawing.SystemColors.Control
        Me.EndButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.EndButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EndButton.Location = New System.Drawing.Point(556, 624)
        Me.EndButton.Name = "EndButton"
        Me.EndButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EndButton.Size = New System.Drawing.Size(89, 33)
        Me.EndButton.TabIndex = 61
        Me.EndButton.Text = "終了"
        Me.EndButton.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.MonoSamplingCombo)
        Me.Frame3.Controls.Add(Me.MonoCompressCombo)
        Me.Frame3.Controls.Add(Me.MonoDPIText)
        Me.Frame3.Controls.Add(Me._Label15_2)
        Me.Frame3.Controls.Add(Me._Label14_9)
        Me.Frame3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(340, 356)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(305, 73)
        Me.Frame3.TabIndex = 71
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "モノクロ画像　圧縮"
        '
        'MonoSamplingCombo
        '
        Me.MonoSamplingCombo.BackColor = System.Drawing.SystemColors.Window
        Me.MonoSamplingCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.MonoSamplingCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonoSamplingCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MonoSamplingCombo.Location = New System.Drawing.Point(24, 20)
        Me.MonoSamplingCombo.Name = "MonoSamplingCombo"
        Me.MonoSamplingCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MonoSamplingCombo.Size = New System.Drawing.Size(165, 20)
        Me.MonoSamplingCombo.TabIndex = 47
        Me.MonoSamplingCombo.Text = "Combo1"
        '
        'MonoCompressCombo
        '
        Me.MonoCompressCombo.BackColor = System.Drawing.SystemColors.Window
        Me.MonoCompressCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.MonoCompressCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonoCompressCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MonoCompressCombo.Location = New System.Drawing.Point(76, 44)
        Me.MonoCompressCombo.Name = "MonoCompressCombo"
        Me.MonoCompressCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MonoCompressCombo.Size = New System.Drawing.Size(89, 20)
        Me.MonoCompressCombo.TabIndex = 49
        Me.MonoCompressCombo.Text = "Combo1"
        '
        'MonoDPIText
        '
        Me.MonoDPIText.AcceptsReturn = True
        Me.MonoDPIText.BackColor = System.Drawing.SystemColors.Window
        Me.MonoDPIText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MonoDPIText.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonoDPIText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.MonoDPIText.Location = New System.Drawing.Point(196, 20)
        Me.MonoDPIText.MaxLength = 0
        Me.MonoDPIText.Name = "MonoDPIText"
        Me.MonoDPIText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MonoDPIText.Size = New System.Drawing.Size(57, 19)
        Me.MonoDPIText.TabIndex = 48
        Me.MonoDPIText.Text = "Text1"
        '
        '_Label15_2
        '
        Me._Label15_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_2, CType(2, Short))
        Me._Label15_2.Location = New System.Drawing.Point(25, 45)
        Me._Label15_2.Name = "_Label15_2"
        Me._Label15_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_2.Size = New System.Drawing.Size(49, 17)
        Me._Label15_2.TabIndex = 73
        Me._Label15_2.Text = "圧縮："
        Me._Label15_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label14_9
        '
        Me._Label14_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_9, CType(9, Short))
        Me._Label14_9.Location = New System.Drawing.Point(256, 24)
        Me._Label14_9.Name = "_Label14_9"
        Me._Label14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_9.Size = New System.Drawing.Size(29, 17)
        Me._Label14_9.TabIndex = 72
        Me._Label14_9.Text = "dpi"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.GrayCompressCombo)
        Me.Frame2.Controls.Add(Me.GrayDPIText)
        Me.Frame2.Controls.Add(Me.GrayGashitsuCombo)
        Me.Frame2.Controls.Add(Me.GraySamplingCombo)
        Me.Frame2.Controls.Add(Me._Label15_4)
        Me.Frame2.Controls.Add(Me._Label14_1)
        Me.Frame2.Controls.Add(Me._Label15_1)
        Me.Frame2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(340, 280)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(305, 73)
        Me.Frame2.TabIndex = 68
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "グレースケール画像　圧縮"
        '
        'GrayCompressCombo
        '
        Me.GrayCompressCombo.BackColor = System.Drawing.SystemColors.Window
        Me.GrayCompressCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GrayCompressCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrayCompressCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GrayCompressCombo.Location = New System.Drawing.Point(76, 44)
        Me.GrayCompressCombo.Name = "GrayCompressCombo"
        Me.GrayCompressCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrayCompressCombo.Size = New System.Drawing.Size(89, 20)
        Me.GrayCompressCombo.TabIndex = 45
        Me.GrayCompressCombo.Text = "Combo1"
        '
        'GrayDPIText
        '
        Me.GrayDPIText.AcceptsReturn = True
        Me.GrayDPIText.BackColor = System.Drawing.SystemColors.Window
        Me.GrayDPIText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.GrayDPIText.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrayDPIText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GrayDPIText.Location = New System.Drawing.Point(196, 20)
        Me.GrayDPIText.MaxLength = 0
        Me.GrayDPIText.Name = "GrayDPIText"
        Me.GrayDPIText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrayDPIText.Size = New System.Drawing.Size(57, 19)
        Me.GrayDPIText.TabIndex = 44
        Me.GrayDPIText.Text = "Text1"
        '
        'GrayGashitsuCombo
        '
        Me.GrayGashitsuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.GrayGashitsuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GrayGashitsuCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrayGashitsuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GrayGashitsuCombo.Location = New System.Drawing.Point(208, 44)
        Me.GrayGashitsuCombo.Name = "GrayGashitsuCombo"
        Me.GrayGashitsuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrayGashitsuCombo.Size = New System.Drawing.Size(89, 20)
        Me.GrayGashitsuCombo.TabIndex = 46
        Me.GrayGashitsuCombo.Text = "Combo1"
        '
        'GraySamplingCombo
        '
        Me.GraySamplingCombo.BackColor = System.Drawing.SystemColors.Window
        Me.GraySamplingCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.GraySamplingCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GraySamplingCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GraySamplingCombo.Location = New System.Drawing.Point(24, 20)
        Me.GraySamplingCombo.Name = "GraySamplingCombo"
        Me.GraySamplingCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GraySamplingCombo.Size = New System.Drawing.Size(165, 20)
        Me.GraySamplingCombo.TabIndex = 43
        Me.GraySamplingCombo.Text = "Combo1"
        '
        '_Label15_4
        '
        Me._Label15_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_4, CType(4, Short))
        Me._Label15_4.Location = New System.Drawing.Point(25, 45)
        Me._Label15_4.Name = "_Label15_4"
        Me._Label15_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_4.Size = New System.Drawing.Size(49, 17)
        Me._Label15_4.TabIndex = 104
        Me._Label15_4.Text = "圧縮："
        Me._Label15_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label14_1
        '
        Me._Label14_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_1, CType(1, Short))
        Me._Label14_1.Location = New System.Drawing.Point(256, 24)
        Me._Label14_1.Name = "_Label14_1"
        Me._Label14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_1.Size = New System.Drawing.Size(29, 17)
        Me._Label14_1.TabIndex = 70
        Me._Label14_1.Text = "dpi"
        '
        '_Label15_1
        '
        Me._Label15_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_1, CType(1, Short))
        Me._Label15_1.Location = New System.Drawing.Point(157, 45)
        Me._Label15_1.Name = "_Label15_1"
        Me._Label15_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_1.Size = New System.Drawing.Size(49, 17)
        Me._Label15_1.TabIndex = 69
        Me._Label15_1.Text = "画質："
        Me._Label15_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.ColorCompressCombo)
        Me.Frame1.Controls.Add(Me.ColorGashitsuCombo)
        Me.Frame1.Controls.Add(Me.ColorDPIText)
        Me.Frame1.Controls.Add(Me.ColorSamplingCombo)
        Me.Frame1.Controls.Add(Me._Label15_3)
        Me.Frame1.Controls.Add(Me._Label15_0)
        Me.Frame1.Controls.Add(Me._Label14_5)
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(340, 204)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(305, 73)
        Me.Frame1.TabIndex = 65
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "カラー画像　圧縮"
        '
        'ColorCompressCombo
        '
        Me.ColorCompressCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ColorCompressCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ColorCompressCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ColorCompressCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ColorCompressCombo.Location = New System.Drawing.Point(76, 44)
        Me.ColorCompressCombo.Name = "ColorCompressCombo"
        Me.ColorCompressCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColorCompressCombo.Size = New System.Drawing.Size(89, 20)
        Me.ColorCompressCombo.TabIndex = 41
        Me.ColorCompressCombo.Text = "Combo1"
        '
        'ColorGashitsuCombo
        '
        Me.ColorGashitsuCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ColorGashitsuCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ColorGashitsuCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ColorGashitsuCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ColorGashitsuCombo.Location = New System.Drawing.Point(208, 44)
        Me.ColorGashitsuCombo.Name = "ColorGashitsuCombo"
        Me.ColorGashitsuCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColorGashitsuCombo.Size = New System.Drawing.Size(89, 20)
        Me.ColorGashitsuCombo.TabIndex = 42
        Me.ColorGashitsuCombo.Text = "Combo1"
        '
        'ColorDPIText
        '
        Me.ColorDPIText.AcceptsReturn = True
        Me.ColorDPIText.BackColor = System.Drawing.SystemColors.Window
        Me.ColorDPIText.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ColorDPIText.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ColorDPIText.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ColorDPIText.Location = New System.Drawing.Point(196, 20)
        Me.ColorDPIText.MaxLength = 0
        Me.ColorDPIText.Name = "ColorDPIText"
        Me.ColorDPIText.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColorDPIText.Size = New System.Drawing.Size(57, 19)
        Me.ColorDPIText.TabIndex = 40
        Me.ColorDPIText.Text = "Text1"
        '
        'ColorSamplingCombo
        '
        Me.ColorSamplingCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ColorSamplingCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ColorSamplingCombo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ColorSamplingCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ColorSamplingCombo.Location = New System.Drawing.Point(24, 20)
        Me.ColorSamplingCombo.Name = "ColorSamplingCombo"
        Me.ColorSamplingCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ColorSamplingCombo.Size = New System.Drawing.Size(165, 20)
        Me.ColorSamplingCombo.TabIndex = 39
        Me.ColorSamplingCombo.Text = "Combo1"
        '
        '_Label15_3
        '
        Me._Label15_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_3, CType(3, Short))
        Me._Label15_3.Location = New System.Drawing.Point(25, 45)
        Me._Label15_3.Name = "_Label15_3"
        Me._Label15_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_3.Size = New System.Drawing.Size(49, 17)
        Me._Label15_3.TabIndex = 103
        Me._Label15_3.Text = "圧縮："
        Me._Label15_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label15_0
        '
        Me._Label15_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label15_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label15_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label15_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.SetIndex(Me._Label15_0, CType(0, Short))
        Me._Label15_0.Location = New System.Drawing.Point(157, 45)
        Me._Label15_0.Name = "_Label15_0"
        Me._Label15_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label15_0.Size = New System.Drawing.Size(49, 17)
        Me._Label15_0.TabIndex = 67
        Me._Label15_0.Text = "画質："
        Me._Label15_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label14_5
        '
        Me._Label14_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label14_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label14_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label14_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.SetIndex(Me._Label14_5, CType(5, Short))
        Me._Label14_5.Location = New System.Drawing.Point(256, 24)
        Me._Label14_5.Name = "_Label14_5"
        Me._Label14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label14_5.Size = New System.Drawing.Size(29, 17)
        Me._Label14_5.TabIndex = 66
        Me._Label14_5.Text = "dpi"
        '
        'GoPDFCheck
        '
        Me.GoPDFCheck.BackColor = System.Drawing.SystemColors.Control
        Me.GoPDFCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.GoPDFCheck.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GoPDFCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GoPDFCheck.Location = New System.Drawing.Point(340, 92)
        Me.GoPDFCheck.Name = "GoPDFCheck"
        Me.GoPDFCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GoPDFCheck.Size = New System.Drawing.Size(249, 21)
        Me.GoPDFCheck.TabIndex = 35
        Me.GoPDFCheck.Text = "自動配置後、PDFに出力する"
        Me.GoPDFCheck.UseVisualStyleBackColor = False
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.SystemColors.Control
        Me.StartButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartButton.Location = New System.Drawing.Point(456, 624)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartButton.Size = New System.Drawing.Size(89, 33)
        Me.StartButton.TabIndex = 60
        Me.StartButton.Text = "配置開始"
        Me.StartButton.UseVisualStyleBackColor = False
        '
        'VerLabel
        '
        Me.VerLabel.BackColor = System.Drawing.SystemColors.Control
        Me.VerLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.VerLabel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.VerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VerLabel.Location = New System.Drawing.Point(372, 640)
        Me.VerLabel.Name = "VerLabel"
        Me.VerLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VerLabel.Size = New System.Drawing.Size(69, 13)
        Me.VerLabel.TabIndex = 109
        Me.VerLabel.Text = "V1.00"
        Me.VerLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BarLabel
        '
        Me.BarLabel.BackColor = System.Drawing.SystemColors.Control
        Me.BarLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BarLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BarLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BarLabel.Location = New System.Drawing.Point(4, 620)
        Me.BarLabel.Name = "BarLabel"
        Me.BarLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BarLabel.Size = New System.Drawing.Size(305, 17)
        Me.BarLabel.TabIndex = 74
        Me.BarLabel.Text = "□□□□□□□□□□□□□□□□□□□"
        Me.BarLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(389, 16)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "配置画像が存在するフォルダ／PDF出力先"
        '
        'BarLabel2
        '
        Me.BarLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.BarLabel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BarLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BarLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BarLabel2.Location = New System.Drawing.Point(4, 640)
        Me.BarLabel2.Name = "BarLabel2"
        Me.BarLabel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BarLabel2.Size = New System.Drawing.Size(305, 13)
        Me.BarLabel2.TabIndex = 75
        Me.BarLabel2.Text = "50% P1"
        Me.BarLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(657, 662)
        Me.Controls.Add(Me.Frame10)
        Me.Controls.Add(Me.PathDelButton)
        Me.Controls.Add(Me.PathText)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.PathBrowse)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.EndButton)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.GoPDFCheck)
        Me.Controls.Add(Me.StartButton)
        Me.Controls.Add(Me.VerLabel)
        Me.Controls.Add(Me.BarLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BarLabel2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "インデザイン自動配置 "
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.DaishiOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NameOption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TypesOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 

End Class
