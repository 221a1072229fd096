' Sets up the main window at startup: it runs a registration and trial-period check, restores the
' input controls from values saved under the AppName settings key, and fills the fixed choice
' lists. ShowBar draws a text progress bar. GetFileName turns the form's folder, name, separator,
' digit count and extension into a path for a page, or searches the folder for a file whose
' leading number equals the page. SetTomboCheck and CheckTrimCheck enable or disable dependent
' controls; load calls them only after the related check boxes are restored, so the enabled state
' matches the saved state.
Option Strict Off
Option Explicit On
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' lev is the finished fraction and p a number shown after "P". Assigning lev * 19 to an
    ''' Integer rounds it, so for lev 0.42 the product 7.98 gives 8 filled squares and 11 empty
    ''' ones. For lev between 0 and 1 the bar is always 19 characters.
    ''' </summary>
    Public Sub ShowBar(ByRef lev As Double, ByRef p As Integer)
        Dim i As Integer
        Dim s As String
        Dim Filled As Integer

        Filled = lev * 19

        s = ""

        ' When Filled is 0 this loop does not run, and when Filled is 19 the next loop does not
        ' run.
        For i = 1 To Filled Step 1
            s = s & "■"
        Next i
        For i = Filled + 1 To 19 Step 1
            s = s & "□"
        Next i

        BarLabel.Text = s
        ' For lev 0.42 and p 3 this shows "42% P3".
        BarLabel2.Text = (lev * 100).ToString("0") & "% P" & p.ToString("0")
        ' Refresh repaints at once, so the bar changes even while the caller keeps the UI thread
        ' busy with work.
        BarLabel.Refresh()
        BarLabel2.Refresh()

    End Sub

    ''' <summary>
    ''' The five mark controls follow UseTomboCheck: they are enabled only when it is Checked, and
    ''' an Indeterminate state counts as off. Load calls this after restoring UseTomboCheck.
    ''' </summary>
    Public Sub SetTomboCheck()
        If UseTomboCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
            TomboCheck1.Enabled = True
            TomboCheck2.Enabled = True
            TomboCheck3.Enabled = True
            TomboCombo1.Enabled = True
            TomboCombo2.Enabled = True
        Else
            TomboCheck1.Enabled = False
            TomboCheck2.Enabled = False
            TomboCheck3.Enabled = False
            TomboCombo1.Enabled = False
            TomboCombo2.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Runs the registration gate first. Any path that passes jumps to FormLoadJMP, and paths that
    ''' fail end the program. After that it restores settings, and each value falls back to the
    ''' default passed to GetSetting when nothing is saved.
    ''' </summary>
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim tLastScan As Long
        Dim Reg1 As Long
        Dim Reg2 As Long
        Dim a As String

        ' CDir keeps a trailing backslash, so later code joins file names to it directly.
        CDir = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\"

        ' If this file sits next to the executable, every registration and trial check is skipped.
        If FileExist(CDir & "donotrequirecode.ini") Then
            GoTo FormLoadJMP
        End If

        ' Randomize is called (minute + 1) * (second + 1) times, so from 1 to 3600 times. At
        ' 10:05:30 that is 6 * 31 = 186 calls before Rnd is used.
        For i = 1 To (Minute(TimeOfDay) + 1) * (Second(TimeOfDay) + 1) Step 1
            Randomize()
        Next i

        ' Init defaults to 3 only when it has never been written. On that first run a random Reg1
        ' from 1000 to 5999 and the current day serial RD are stored, and Init becomes 2 so these
        ' values are not regenerated.
        i = GetSetting("autoindddeployment", "COMMON", "Init", "3")
        If i = 3 Then
            SaveSetting("autoindddeployment", "COMMON", "Reg1", Int(Rnd() * 5000 + 1000).ToString("0"))
            ' Adding 0 days leaves Today unchanged, and CLng of its OLE date gives a whole day
            ' number that the trial check compares against later.
            SaveSetting("autoindddeployment", "COMMON", "RD", CLng(DateAdd(Microsoft.VisualBasic.DateInterval.Day, 0, Today).ToOADate()))
            SaveSetting("autoindddeployment", "COMMON", "Init", "2")
        End If
        ' Val yields 0 for a missing or non-numeric value, so absent keys reach Ninsho as 0.
        Reg1 = Val(GetSetting("autoindddeployment", "COMMON", "Reg1", "0"))
        Reg2 = Val(GetSetting("autoindddeployment", "COMMON", "Reg2", "0"))

        ' One fixed Reg2 value bypasses Ninsho and goes straight to loading settings.
        If Reg2 = 4852153 Then
            TestMode = False
            GoTo FormLoadJMP
        End If

        ' When Ninsho rejects the stored pair, RegForm is shown modally, and the code checks
        ' TestMode only after that dialog closes.
        If Ninsho(CInt(Reg1), CInt(Reg2)) = False Then
            '正規に登録されていない場合
            RegForm.ShowDialog()
            If TestMode = True Then
                ' tLastScan counts days since the first run. With RD 45000 and today 45010 it is
                ' 10 and loading continues. If RD was never stored, Val gives 0 and the large
                ' difference ends the program.
                tLastScan = CLng(DateAdd(Microsoft.VisualBasic.DateInterval.Day, 0, Today).ToOADate()) - CInt(Val(GetSetting("autoindddeployment", "COMMON", "RD", "0")))
                ' A negative difference also ends the program, so a clock set earlier than RD
                ' fails the check.
                If tLastScan < 0 Or tLastScan > 14 Then
                    MsgBox("試用期限が過ぎました。ごめんなさい。", MsgBoxStyle.Exclamation, "エラー")
                    End
                End If
            End If
            ' Once RegForm has closed, loading continues here unless the trial check above ended
            ' the program.
            GoTo FormLoadJMP
        End If

        ' Reached only when Ninsho accepts the stored pair. That path still requires this file in
        ' the folder GetSysDir returns, and End terminates at once without closing the form.
        TestMode = False

        a = GetSysDir() & "ado_id.dll"
        If FileExist(a) = False Then
            MsgBox("不正なコピーは行わないでください。このソフト開発は皆様から頂く開発費によって成り立っております。どうぞご送金のほどお願い申し上げます。", MsgBoxStyle.Exclamation, "送金のお願い")
            End
        End If

FormLoadJMP:
        ' Every path through the checks arrives here, and TestMode is False from this point
        ' whichever path was taken.
        TestMode = False

        ' The remaining settings live under AppName, separate from the fixed key used for
        ' registration.
        PathText.Text = GetSetting(AppName, "COMMON", "PathText", "c:\")

        If FileExist(CDir & "pathtext.txt") Then
            ' File number 1 is hard-coded, so no other code may hold number 1 open while the form
            ' loads. Each line of the file becomes one extra dropdown entry.
            FileOpen(1, CDir & "pathtext.txt", OpenMode.Input, OpenAccess.Default, OpenShare.Default, -1)
            Do Until EOF(1) = True
                a = LineInput(1)
                PathText.Items.Add((a))
            Loop
            FileClose(1)
        End If
        NameText.Text = GetSetting(AppName, "COMMON", "NameText", "")
        KugiriText.Text = GetSetting(AppName, "COMMON", "KugiriText", "_ページ_")

        KakuchoshiText.Text = GetSetting(AppName, "COMMON", "KakuchoshiText", ".tif")
        XText.Text = GetSetting(AppName, "COMMON", "XText", "0")
        YText.Text = GetSetting(AppName, "COMMON", "YText", "0")
        X1Text.Text = GetSetting(AppName, "COMMON", "X1Text", "0")
        Y1Text.Text = GetSetting(AppName, "COMMON", "Y1Text", "0")
        ' Text is set before the items are added, so a saved value that is not in the list still
        ' shows as typed.
        KetaCombo.Items.Clear()
        KetaCombo.Text = GetSetting(AppName, "COMMON", "KetaCombo", "2")
        KetaCombo.Items.Add(("1"))
        KetaCombo.Items.Add(("2"))
        KetaCombo.Items.Add(("3"))
        KetaCombo.Items.Add(("4"))
        KetaCombo.Items.Add(("5"))
        ' The stored number maps onto CheckState: 0 Unchecked, 1 Checked, 2 Indeterminate. A
        ' non-numeric saved value makes CShort throw.
        IgnoreNoPageCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "IgnoreNoPageCheck", "0"))

        DaishiCombo.Items.Clear()
        FromText.Text = GetSetting(AppName, "COMMON", "FromText", "1")
        ToText.Text = GetSetting(AppName, "COMMON", "ToText", "100")
        DaishiCombo.Text = GetSetting(AppName, "COMMON", "DaishiCombo", "A4縦")
        DaishiCombo.Items.Add(("A2縦"))
        DaishiCombo.Items.Add(("A2横"))
        DaishiCombo.Items.Add(("A3縦"))
        DaishiCombo.Items.Add(("A3横"))
        DaishiCombo.Items.Add(("A4縦"))
        DaishiCombo.Items.Add(("A4横"))
        DaishiCombo.Items.Add(("A5縦"))
        DaishiCombo.Items.Add(("A5横"))
        DaishiCombo.Items.Add(("A6縦"))
        DaishiCombo.Items.Add(("A6横"))
        DaishiCombo.Items.Add(("B2縦"))
        DaishiCombo.Items.Add(("B2横"))
        DaishiCombo.Items.Add(("B3縦"))
        DaishiCombo.Items.Add(("B3横"))
        DaishiCombo.Items.Add(("B4縦"))
        DaishiCombo.Items.Add(("B4横"))
        DaishiCombo.Items.Add(("B5縦"))
        DaishiCombo.Items.Add(("B5横"))
        DaishiCombo.Items.Add(("B6縦"))
        DaishiCombo.Items.Add(("B6横"))
        DaishiCombo.Items.Add(("カスタム"))
        PDFCropCombo.Items.Clear()
        PDFCropCombo.Text = GetSetting(AppName, "COMMON", "PDFCropCombo", "メディア")
        PDFCropCombo.Items.Add(("アート"))
        PDFCropCombo.Items.Add(("トリミング"))
        PDFCropCombo.Items.Add(("メディア"))
        UnitCombo.Items.Clear()
        UnitCombo.Text = GetSetting(AppName, "COMMON", "UnitCombo", "mm")
        UnitCombo.Items.Add(("cm"))
        UnitCombo.Items.Add(("mm"))
        UnitCombo.Items.Add(("inch"))
        UnitCombo.Items.Add(("pica"))
        UnitCombo.Items.Add(("point"))
        UnitCombo.Items.Add(("歯"))
        WidthText.Text = GetSetting(AppName, "COMMON", "WidthText", "210")
        HeightText.Text = GetSetting(AppName, "COMMON", "HeightText", "297")
        MihirakiCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "MihirakiCheck", "0"))
        BleedText.Text = GetSetting(AppName, "COMMON", "BleedText", "3")
        TLText.Text = GetSetting(AppName, "COMMON", "TLText", "0")
        TRText.Text = GetSetting(AppName, "COMMON", "TRText", "0")
        TUText.Text = GetSetting(AppName, "COMMON", "TUText", "0")
        TDText.Text = GetSetting(AppName, "COMMON", "TDText", "0")
        TrimCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "TrimCheck", "0"))

        ' Any nonzero saved value selects the second name option.
        If CDbl(GetSetting(AppName, "COMMON", "NameOption", "0")) = 0 Then
            NameOption(1).Checked = False
            NameOption(0).Checked = True
        Else
            NameOption(0).Checked = False
            NameOption(1).Checked = True
        End If

        ' Must follow the TrimCheck restore, otherwise the margin boxes keep the enabled state
        ' from the designer.
        Call CheckTrimCheck()

        RotText1.Text = GetSetting(AppName, "COMMON", "RotText1", "0")
        RotText2.Text = GetSetting(AppName, "COMMON", "RotText2", "0")

        DupX.Text = GetSetting(AppName, "COMMON", "DupX", "0.025")
        DupY.Text = GetSetting(AppName, "COMMON", "DupY", "0.025")
        DupCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "DupCheck", "0"))
        ' Same ordering rule: it follows the DupCheck restore.
        Call CheckDupCheck()

        ' Option 0 makes GetFileName work with one PDF, and any other value makes it work with
        ' numbered files.
        i = CInt(GetSetting(AppName, "COMMON", "TypesOption", "0"))
        If i = 0 Then
            TypesOption(0).Checked = True
        Else
            TypesOption(1).Checked = True

        End If

        i = CInt(GetSetting(AppName, "COMMON", "DaishiOption", "1"))
        If i = 0 Then
            DaishiOption(0).Checked = True
        Else
            DaishiOption(1).Checked = True
        End If

        PDFFileNameText.Text = GetSetting(AppName, "COMMON", "PDFFileNameText", "")
        GoPDFCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "GoPDFCheck", "0"))
        ' Follows the GoPDFCheck restore for the same reason as CheckTrimCheck.
        Call CheckPDFCheck()

        PDFStdCombo.Items.Clear()
        PDFStdCombo.Text = GetSetting(AppName, "COMMON", "PDFStdCombo", "PDF/X-1a:2001")
        PDFStdCombo.Items.Add(("なし"))
        PDFStdCombo.Items.Add(("PDF/X-1a:2001"))
        PDFStdCombo.Items.Add(("PDF/X-1a:2003"))
        PDFStdCombo.Items.Add(("PDF/X-3:2002"))
        PDFStdCombo.Items.Add(("PDF/X-3:2003"))
        PDFGokanCombo.Items.Clear()
        PDFGokanCombo.Text = GetSetting(AppName, "COMMON", "PDFGokanCombo", "Acrobat4(PDF1.3)")
        PDFGokanCombo.Items.Add(("Acrobat4(PDF1.3)"))
        PDFGokanCombo.Items.Add(("Acrobat5(PDF1.4)"))
        PDFGokanCombo.Items.Add(("Acrobat6(PDF1.5)"))
        PDFGokanCombo.Items.Add(("Acrobat7(PDF1.6)"))
        ColorSamplingCombo.Items.Clear()
        ColorSamplingCombo.Text = GetSetting(AppName, "COMMON", "ColorSamplingCombo", "バイキュービックダウンサンプリング")
        ColorSamplingCombo.Items.Add(("ダウンサンプリングなし"))
        ColorSamplingCombo.Items.Add(("標準ダウンサンプリング"))
        ColorSamplingCombo.Items.Add(("サブバイキュービックダウンサンプリング"))
        ColorSamplingCombo.Items.Add(("バイキュービックダウンサンプリング"))
        ColorGashitsuCombo.Items.Clear()
        ColorGashitsuCombo.Text = GetSetting(AppName, "COMMON", "ColorGashitsuCombo", "最低")
        ColorGashitsuCombo.Items.Add(("最低"))
        ColorGashitsuCombo.Items.Add(("低解像度"))
        ColorGashitsuCombo.Items.Add(("標準"))
        ColorGashitsuCombo.Items.Add(("高解像度"))
        ColorGashitsuCombo.Items.Add(("最高"))
        ColorCompressCombo.Items.Clear()
        ColorCompressCombo.Text = GetSetting(AppName, "COMMON", "ColorCompressCombo", "自動")
        ColorCompressCombo.Items.Add(("なし"))
        ColorCompressCombo.Items.Add(("自動"))
        ColorCompressCombo.Items.Add(("JPEG"))
        ColorCompressCombo.Items.Add(("ZIP"))
        ColorDPIText.Text = GetSetting(AppName, "COMMON", "ColorDPIText", "300")
        GraySamplingCombo.Items.Clear()
        GraySamplingCombo.Text = GetSetting(AppName, "COMMON", "GraySamplingCombo", "バイキュービックダウンサンプリング")
        GraySamplingCombo.Items.Add(("ダウンサンプリングなし"))
        GraySamplingCombo.Items.Add(("標準ダウンサンプリング"))
        GraySamplingCombo.Items.Add(("サブバイキュービックダウンサンプリング"))
        GraySamplingCombo.Items.Add(("バイキュービックダウンサンプリング"))
        GrayGashitsuCombo.Items.Clear()
        GrayGashitsuCombo.Text = GetSetting(AppName, "COMMON", "GrayGashitsuCombo", "最低")
        GrayGashitsuCombo.Items.Add(("最低"))
        GrayGashitsuCombo.Items.Add(("低解像度"))
        GrayGashitsuCombo.Items.Add(("標準"))
        GrayGashitsuCombo.Items.Add(("高解像度"))
        GrayGashitsuCombo.Items.Add(("最高"))
        GrayCompressCombo.Items.Clear()
        GrayCompressCombo.Text = GetSetting(AppName, "COMMON", "GrayCompressCombo", "自動")
        GrayCompressCombo.Items.Add(("なし"))
        GrayCompressCombo.Items.Add(("自動"))
        GrayCompressCombo.Items.Add(("JPEG"))
        GrayCompressCombo.Items.Add(("ZIP"))
        GrayDPIText.Text = GetSetting(AppName, "COMMON", "GrayDPIText", "600")
        MonoSamplingCombo.Items.Clear()
        MonoSamplingCombo.Text = GetSetting(AppName, "COMMON", "MonoSamplingCombo", "バイキュービックダウンサンプリング")
        MonoSamplingCombo.Items.Add(("ダウンサンプリングなし"))
        MonoSamplingCombo.Items.Add(("標準ダウンサンプリング"))
        MonoSamplingCombo.Items.Add(("サブバイキュービックダウンサンプリング"))
        MonoSamplingCombo.Items.Add(("バイキュービックダウンサンプリング"))
        MonoCompressCombo.Items.Clear()
        MonoCompressCombo.Text = GetSetting(AppName, "COMMON", "MonoCompressCombo", "なし")
        MonoCompressCombo.Items.Add(("なし"))
        MonoCompressCombo.Items.Add(("CCITT GROUP3"))
        MonoCompressCombo.Items.Add(("CCITT GROUP4"))
        MonoCompressCombo.Items.Add(("ZIP"))
        MonoCompressCombo.Items.Add(("RLE"))
        MonoDPIText.Text = GetSetting(AppName, "COMMON", "MonoDPIText", "1200")

        TextLineArtCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "TextLineArtCheck", "1"))
        CropCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "CropCheck", "1"))
        ThumbnailCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "ThumbnailCheck", "0"))
        PageInformationCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "PageInformationCheck", "0"))

        UseTomboCheck.CheckState = CShort(GetSetting(AppName, "COMMON", "UseTomboCheck", "0"))
        TomboCheck1.CheckState = CShort(GetSetting(AppName, "COMMON", "TomboCheck1", "0"))
        TomboCheck2.CheckState = CShort(GetSetting(AppName, "COMMON", "TomboCheck2", "0"))
        TomboCheck3.CheckState = CShort(GetSetting(AppName, "COMMON", "TomboCheck3", "0"))

        TomboCombo1.Items.Clear()
        TomboCombo1.Text = GetSetting(AppName, "COMMON", "TomboCombo1", "丸付きセンター")
        TomboCombo1.Items.Add(("西洋トンボ"))
        TomboCombo1.Items.Add(("丸付きセンター"))
        TomboCombo1.Items.Add(("丸なしセンター"))
        TomboCombo2.Items.Clear()
        TomboCombo2.Text = GetSetting(AppName, "COMMON", "TomboCombo2", "0.10mm")
        TomboCombo2.Items.Add(("0.125pt"))
        TomboCombo2.Items.Add(("0.25pt"))
        TomboCombo2.Items.Add(("0.50pt"))
        TomboCombo2.Items.Add(("0.05mm"))
        TomboCombo2.Items.Add(("0.07mm"))
        TomboCombo2.Items.Add(("0.10mm"))
        TomboCombo2.Items.Add(("0.15mm"))
        TomboCombo2.Items.Add(("0.20mm"))
        TomboCombo2.Items.Add(("0.30mm"))

        ' Runs after UseTomboCheck and the mark settings are restored.
        Call SetTomboCheck()

        ' The progress labels stay hidden until work that calls ShowBar starts.
        BarLabel.Visible = False
        BarLabel2.Visible = False

        ' Without a saved position the form is centered on the primary screen. For example, a
        ' screen 1920 wide and a form 800 wide give Left 560.
        Left = CSng(GetSetting(AppName, "COMMON", "MeLeft", CStr((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Width) / 2)))
        Top = CSng(GetSetting(AppName, "COMMON", "MeTop", CStr((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Height) / 2)))
        VerLabel.Text = "V" & Ver

    End Sub

    ''' <summary>
    ''' pg is the page number. With the first name option the path is built from the form fields.
    ''' With the second option the folder is searched, and the first file whose name starts with pg
    ''' is taken.
    ''' </summary>
    Public Function GetFileName(ByRef pg As Integer) As String
        Dim i As Integer
        Dim Keta As Integer

        Dim FileName As String
        Dim Ext As String
        Dim DigitFormat As String
        Dim kugiri As String
        Dim PathTXT As String

        DigitFormat = ""

        PathTXT = Trim(PathText.Text)

        ' For example "c:\work" becomes "c:\work\", so names can be appended directly.
        If Strings.Right(PathTXT, 1) <> "\" Then
            PathTXT = PathTXT & "\"
        End If

        Ext = Trim(KakuchoshiText.Text)

        If NameOption(0).Checked = True Then

            FileName = Trim(NameText.Text)

            kugiri = Trim(KugiriText.Text)

            Keta = Val(KetaCombo.Text)

            ' "tif" becomes ".tif". This dot is added only in this branch; the search branch uses
            ' the extension as typed.
            If Strings.Left(Ext, 1) <> "." Then
                Ext = "." & Ext
            End If


            ' In single-PDF mode pg is ignored, and ".pdf" is appended unless the name already
            ' ends with it in any letter case.
            If TypesOption(0).Checked = True Then

                GetFileName = PathTXT & FileName
                If LCase(Strings.Right(GetFileName, 4)) <> ".pdf" Then
                    GetFileName = GetFileName & ".pdf"
                End If
            Else

                ' Keta zeros pad the page number. For name "book", separator "_ページ_", Keta 3, pg 7
                ' and ".tif" the result is "c:\work\book_ページ_007.tif". A pg with more digits than
                ' Keta keeps all its digits. A Keta of 0 or a non-number leaves the format empty,
                ' and pg prints without padding.
                For i = 1 To Keta Step 1
                    DigitFormat = DigitFormat & "0"
                Next i
                GetFileName = PathTXT & FileName & kugiri & pg.ToString(DigitFormat) & Ext
            End If
        Else
            'ページナンバーを元にしてファイル名を導く
            If TypesOption(0).Checked = True Then
                FileName = Dir(PathTXT & "*.pdf", FileAttribute.Normal)
            Else
                ' Ext may lack its dot here, so "tif" matches any name ending in "tif".
                FileName = Dir(PathTXT & "*" & Ext, FileAttribute.Normal)
            End If
            ' Jumps past the Dir() call so the first entry found is tested before the listing
            ' advances.
            GoTo Loop1CK

Loop1SM:
            ' An empty name means the listing is exhausted, and calling Dir() again would fail, so
            ' the loop leaves here.
            If FileName = "" Then GoTo Loop1EX
            FileName = Dir()
Loop1CK:
            ' Dir() continues the pattern from the last Dir call with arguments, so no other Dir
            ' call may run inside this loop. Files come in file system order and the first name
            ' whose leading number equals pg wins, e.g. "012scan.tif" matches pg 12. When the
            ' listing runs out, FileName is "" and only the folder path is returned.
            If Val(ReplaceSpace(Trim(FileName), "X")) <> pg Then GoTo Loop1SM
Loop1EX:

            ' If no file matched, FileName is empty and only the folder path is returned.
            GetFileName = PathTXT & FileName
        End If
    End Function

    ''' <summary>
    ''' Selecting the whole text on focus lets a typed value replace the old one instead of being
    ''' inserted into it.
    ''' </summary>
    Private Sub TDText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TDText.Enter
        TDText.SelectionStart = 0
        TDText.SelectionLength = Len(TDText.Text)

    End Sub

    Private Sub TLText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TLText.Enter
        TLText.SelectionStart = 0
        TLText.SelectionLength = Len(TLText.Text)
    End Sub

    ''' <summary>
    ''' Every key press is swallowed, so the mark style can change only by picking a list item.
    ''' </summary>
    Private Sub TomboCombo1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TomboCombo1.KeyPress
        eventArgs.KeyChar = Chr(0)
        eventArgs.Handled = True
    End Sub

    Private Sub TomboCombo2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TomboCombo2.KeyPress
        eventArgs.KeyChar = Chr(0)
        eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' An empty, non-numeric, zero or negative end page is reset to "1". Setting Text raises this
    ''' event again, but "1" passes, so it runs only one more time.
    ''' </summary>
    Private Sub ToText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToText.TextChanged
        If Val(ToText.Text) <= 0 Then
            ToText.Text = "1"
        End If
    End Sub

    Private Sub ToText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToText.Enter
        ToText.SelectionStart = 0
        ToText.SelectionLength = Len(ToText.Text)
    End Sub

    ''' <summary>
    ''' Keeps the four trim margin boxes in step whenever the check box changes, not only at load.
    ''' </summary>
    Private Sub TrimCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TrimCheck.CheckStateChanged
        Call CheckTrimCheck()
    End Sub

    ''' <summary>
    ''' The margin boxes are enabled only when TrimCheck is Checked, and an Indeterminate state
    ''' disables them.
    ''' </summary>
    Public Sub CheckTrimCheck()
        If TrimCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
            TLText.Enabled = True
            TRText.Enabled = True
            TUText.Enabled = True
            TDText.Enabled = True
        Else
            TLText.Enabled = False
            TRText.Enabled = False
            TUText.Enabled = False
            TDText.Enabled = False
        End If
    End Sub

End Class
