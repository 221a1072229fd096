' Runs one placement job when the start button is clicked. It starts InDesign through COM and then
' either creates a new document sized from a sheet table or takes the active one. It places one
' PDF page per number from the From field to the To field onto consecutive document pages, and can
' trim, rotate and duplicate each placed frame. Odd and even numbers take separate positions and
' rotation angles. Afterwards it sets facing pages and can export the document to a PDF in the
' input folder, using options read from the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	'開始ボタンが押された場合
	Private Sub StartButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StartButton.Click
		
		' From here on, every failing COM call is skipped silently. A failure is noticed only
		' where Err is cleared beforehand and Err.Number is tested afterwards, so a new step that
		' must not fail needs the same Clear and test pair.
		On Error Resume Next
		
		Dim idApplication As InDesign.Application
        Dim Document As InDesign.Document
        Dim Page As InDesign.Page
		Dim Fname As String
		Dim Progress As Double
		Dim nStep As Double
		' These hold the sheet size. They are first filled in millimetres from the size table,
		' then replaced by the page size read back from InDesign in the document's units, and that
		' read-back size is what the trim bounds use.
		Dim ToukaWidth, ToukaHeight, ToukaBleed As Double
		' The placement origin is PPX1, PPY1 for odd page numbers and PPX2, PPY2 for even ones,
		' given in the document's units.
		Dim PPX1, PPY1, PPX2, PPY2 As Double
		Dim RawPath As String
		' pageCounter is the PDF page number being placed. PostIndex is the 1-based document page
		' receiving it and rises by one on every pass, whatever the direction of the loop.
		Dim pageCounter As Long
		Dim PostIndex As Long
		Dim FromPage, ToPage As Long
		Dim Keta As Long
		Dim QQ As Long
        Dim PDFName As String
        Dim TrimLeft As Double = 0
        Dim TrimBottom As Double = 0
        Dim TrimRight As Double = 0
        Dim TrimTop As Double = 0
        Dim DuplicateX As Double = 0
        Dim DuplicateY As Double = 0
        Dim RotAngle1, RotAngle2 As Double
        Dim BoundTop, BoundLeft, BoundBottom, BoundRight As Double

        BarLabel2.Text = "InDesign準備中..."

        ' Refresh repaints the label at once, because the CreateObject call that follows blocks
        ' the UI thread until InDesign answers.
        BarLabel2.Refresh()
		
		'Adobe InDesignを起動する
        idApplication = CreateObject("InDesign.Application")

        BarLabel2.Text = ""
        BarLabel2.Refresh()

        ' Option 1 builds a fresh document. Any other choice reuses the document already open in
        ' InDesign and takes its page size as the sheet size.
        If DaishiOption(1).Checked = True Then
            'ドキュメントを作成する.
            Document = idApplication.Documents.Add(True)

            '座標系の設定
            Select Case UnitCombo.Text
                ' The chosen unit decides how InDesign reports the page size and how it reads the
                ' bare numbers given later for bleed, place points, trim bounds and duplicate
                ' points. Unknown text falls back to millimetres.
                Case "cm"
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idCentimeters
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idCentimeters
                Case "mm"
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idMillimeters
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idMillimeters
                Case "inch"
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idInches
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idInches
                Case "pica"
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idPicas
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idPicas
                Case "point"
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idPoints
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idPoints
                Case "歯"
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idHa
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idHa
                Case Else
                    Document.ViewPreferences.HorizontalMeasurementUnits = InDesign.idMeasurementUnits.idMillimeters
                    Document.ViewPreferences.VerticalMeasurementUnits = InDesign.idMeasurementUnits.idMillimeters
            End Select

            '台紙サイズ配置
            Select Case DaishiCombo.Text
                ' Each sheet name ends in 縦 or 横. The two entries for one size hold the same pair
                ' of numbers with width and height swapped, the narrower side being the width for
                ' 縦.
                Case "A2縦"
                    ToukaWidth = 420 'A2
                    ToukaHeight = 594
                Case "A2横"
                    ToukaWidth = 594 'A2
                    ToukaHeight = 420
                Case "A3縦"
                    ToukaWidth = 297 'A3
                    ToukaHeight = 420
                Case "A3横"
                    ToukaWidth = 420 'A3
                    ToukaHeight = 297
                Case "A4縦"
                    ToukaWidth = 210 'A4
                    ToukaHeight = 297
                Case "A4横"
                    ToukaWidth = 297 'A4
                    ToukaHeight = 210
                Case "A5縦"
                    ToukaWidth = 148 'A5
                    ToukaHeight = 210
                Case "A5横"
                    ToukaWidth = 210 'A5
                    ToukaHeight = 148
                Case "A6縦"
                    ToukaWidth = 105 'A6
                    ToukaHeight = 148
                Case "A6横"
                    ToukaWidth = 148 'A6
                    ToukaHeight = 105
                Case "B2縦"
                    ToukaWidth = 515 'B2
                    ToukaHeight = 728
                Case "B2横"
                    ToukaWidth = 728 'B2
                    ToukaHeight = 515
                Case "B3縦"
                    ToukaWidth = 364 'B3
                    ToukaHeight = 515
                Case "B3横"
                    ToukaWidth = 515 'B3
                    ToukaHeight = 364
                Case "B4縦"
                    ToukaWidth = 257 'B4
                    ToukaHeight = 364
                Case "B4横"
                    ToukaWidth = 364 'B4
                    ToukaHeight = 257
                Case "B5縦"
                    ToukaWidth = 182 'B5
                    ToukaHeight = 257
                Case "B5横"
                    ToukaWidth = 257 'B5
                    ToukaHeight = 182
                Case "B6縦"
                    ToukaWidth = 128 'B6
                    ToukaHeight = 182
                Case "B6横"
                    ToukaWidth = 182 'B6
                    ToukaHeight = 128
                Case "カスタム"
                    ' Val reads only a leading number and returns 0 for blank or non-numeric text,
                    ' so "12abc" gives 12 and an empty field gives 0.
                    ToukaWidth = Val(WidthText.Text) 'カスタム
                    ToukaHeight = Val(HeightText.Text)
                Case Else
                    ' Exiting here leaves the new document open in InDesign with no sheet size
                    ' applied. The progress labels are not shown yet, so nothing needs hiding.
                    MsgBox("台紙サイズの設定が不明です。", MsgBoxStyle.Exclamation, "エラー")
                    Exit Sub
            End Select
            ' A bleed of zero is accepted; only negative values are rejected.
            ToukaBleed = Val(BleedText.Text)
            If ToukaBleed < 0 Then
                MsgBox("裁ち落とし設定が異常です。", MsgBoxStyle.Exclamation, "エラー")
                Exit Sub
            End If
            ' Uniform size links the four offsets, and each of the four is still written with the
            ' same value.
            Document.DocumentPreferences.DocumentBleedUniformSize = True
            Document.DocumentPreferences.DocumentBleedBottomOffset = ToukaBleed
            Document.DocumentPreferences.DocumentBleedInsideOrLeftOffset = ToukaBleed
            Document.DocumentPreferences.DocumentBleedOutsideOrRightOffset = ToukaBleed
            Document.DocumentPreferences.DocumentBleedTopOffset = ToukaBleed
            ' The page size carries an explicit "mm" suffix because the sheet table above is in
            ' millimetres. It stays in millimetres whatever UnitCombo chose, and is read back in
            ' the document's units, in which the trim bounds below are set. The bleed values
            ' above are bare numbers.
            Document.DocumentPreferences.PageHeight = ToukaHeight.ToString & "mm"
            Document.DocumentPreferences.PageWidth = ToukaWidth.ToString & "mm"
            ' Reading back converts to the document's units. With cm chosen and A4縦, "297mm" is
            ' stored and 29.7 comes back, so the later arithmetic matches place coordinates typed
            ' in cm.
            ToukaHeight = Document.DocumentPreferences.PageHeight
            ToukaWidth = Document.DocumentPreferences.PageWidth
        Else
            ' Err is cleared so the ActiveDocument read and both page-size reads are tested as one
            ' group. A failure in any of them shows the no-open-document message.
            Err.Clear()
            'ドキュメントを取得する.
            Document = idApplication.ActiveDocument
            'ページサイズの設定
            ToukaWidth = Document.DocumentPreferences.PageWidth
            ToukaHeight = Document.DocumentPreferences.PageHeight
            If Err.Number <> 0 Then
                MsgBox("開かれているドキュメントがありません。", MsgBoxStyle.Exclamation, "InDesignエラー")
                Exit Sub
            End If
        End If
		
		'見開きの設定
		Document.DocumentPreferences.FacingPages = False
		
		'変数の設定
		FromPage = Val(FromText.Text)
        ' The Double from Val is converted implicitly into a Long, which rounds fractional input,
        ' so 2.6 becomes 3.
        ToPage = Val(ToText.Text)
    	' Within this method, Keta is only range-checked, from 0 to 10.
    	Keta = Val(KetaCombo.Text)
    	
    	'逆順チェック
    	RevHaichi = False
    	' RevHaichi is a form-level field and is reset on every run. nStep drives the For loop and
    	' stays 1 unless the user confirms reverse order.
    	nStep = 1
        ' A descending range asks the user first. Answering Yes makes the loop count down, so From
        ' 10 To 7 places numbers 10, 9, 8 and 7 onto document pages 1 to 4.
        If FromPage > ToPage Then
            QQ = MsgBox("逆順に配置しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "逆順配置")
            If QQ = MsgBoxResult.Yes Then
                RevHaichi = True
                nStep = -1
            End If
        End If

        ' These checks run after the reverse-order question, so the user may answer it before
        ' learning that a number is invalid.
        If FromPage < 0 Then
            MsgBox("開始ページ番号がおかしいです。", MsgBoxStyle.Exclamation, "エラー")
            Exit Sub
        End If
        If ToPage < 0 Then
            MsgBox("終了ページ番号がおかしいです。", MsgBoxStyle.Exclamation, "エラー")
            Exit Sub
        End If
        If Keta < 0 Or Keta > 10 Then
            MsgBox("桁数がおかしいです。", MsgBoxStyle.Exclamation, "エラー")
            Exit Sub
        End If
		
		'位置合わせ
		PPX1 = Val(XText.Text)
		PPY1 = Val(YText.Text)
		PPX2 = Val(X1Text.Text)
		PPY2 = Val(Y1Text.Text)
        ' Rotation is in degrees. RotAngle1 applies to odd numbers and RotAngle2 to even ones, and
        ' a value of 0 skips the Rotate call entirely.
        RotAngle1 = Val(RotText1.Text)  '角度
        RotAngle2 = Val(RotText2.Text)  '角度
		
		'トリミング設定
		TrimLeft = Val(TLText.Text)
		' Trim amounts are insets from the edges of a sheet-sized box that starts at the page's
		' place origin. They are applied only when TrimCheck is ticked.
		TrimRight = Val(TRText.Text)
		TrimTop = Val(TUText.Text)
		TrimBottom = Val(TDText.Text)
		
		'パス
		RawPath = Trim(PathText.Text)
		
		'末尾が￥かどうかチェック
		If VB.Right(RawPath, 1) <> "\" Then RawPath = RawPath & "\"
		
		' In file-name mode 0, both end files must exist before any page is touched. Otherwise,
		' files are checked one by one inside the loop.
		If NameOption(0).Checked = True Then
			'ファイル番号から検査
            If FileExist(GetFileName(CInt(FromPage))) = False Then
                MsgBox("開始ファイルが存在しません。", MsgBoxStyle.Exclamation, "エラー")
                Exit Sub
            End If
            If FileExist(GetFileName(CInt(ToPage))) = False Then
                MsgBox("終了ファイルが存在しません。", MsgBoxStyle.Exclamation, "エラー")
                Exit Sub
            End If
		End If
		
		'プログレスバーの表示
		BarLabel.Visible = True
		' The labels become visible only from here, which is why every later early exit hides them
		' again.
		BarLabel2.Visible = True
		
		'開始ページから、終了ページまで繰り返し処理
		PostIndex = 1
        ' Both ends of the range are included. Each pass fills document page PostIndex, then adds
        ' the next page only while numbers remain.
        For pageCounter = FromPage To ToPage Step nStep
            '進捗度
            If ToPage <> FromPage Then
                ' Progress is the share of the range already covered and works in both directions.
                ' From 10 To 1 at page 7 gives (7-10)/(1-10) = 0.333, and a one-page range skips
                ' the division and reports 0.
                Progress = (pageCounter - FromPage) / (ToPage - FromPage)
            Else
                Progress = 0
            End If
            ShowBar(Progress, CInt(pageCounter))

            'ページを取得する
            Err.Clear()
            ' Page 1 already exists in every document. Later pages exist only because the previous
            ' pass added them after the page it had just filled.
            Page = Document.Pages.Item(PostIndex)
            ' The Err test below covers the page fetch and all four margin writes together. Its
            ' message names an open InDesign dialog as one possible cause.
            Page.MarginPreferences.Left = 0 'マージン設定を無効化
            Page.MarginPreferences.Right = 0 'マージン設定を無効化
            Page.MarginPreferences.Top = 0 'マージン設定を無効化
            Page.MarginPreferences.Bottom = 0 'マージン設定を無効化
            If Err.Number <> 0 Then
                MsgBox("不明なエラーが発生しました。InDesignのダイアログが開いているなどの可能性があります。", MsgBoxStyle.Exclamation, "InDesignエラー")
                BarLabel.Visible = False
                BarLabel2.Visible = False
                Exit Sub
            End If

            'ファイルが存在すれば貼り込む
            Dim PlaceFile As String = GetFileName(CInt(pageCounter))
            If FileExist(PlaceFile) = True Then
                ' The page imported from the PDF is set to pageCounter, so number 5 takes page 5
                ' of its file. These place settings belong to the application and are rewritten on
                ' every pass.
                Err.Clear()
                'PDFの配置設定
                idApplication.PDFPlacePreferences.PageNumber = pageCounter
                ' Unrecognised crop text falls back to the media box, the same as メディア.
                Select Case PDFCropCombo.Text
                    Case "アート"
                        idApplication.PDFPlacePreferences.PDFCrop = InDesign.idPDFCrop.idCropArt
                    Case "メディア"
                        idApplication.PDFPlacePreferences.PDFCrop = InDesign.idPDFCrop.idCropMedia
                    Case "トリミング"
                        idApplication.PDFPlacePreferences.PDFCrop = InDesign.idPDFCrop.idCropTrim
                    Case Else
                        '標準はメディアボックス
                        idApplication.PDFPlacePreferences.PDFCrop = InDesign.idPDFCrop.idCropMedia
                End Select
                idApplication.PDFPlacePreferences.TransparentBackground = True
                ' Err is cleared again so the test after Place reflects only the placement and not
                ' the preference writes above.
                Err.Clear()
                '位置を指定する
                If pageCounter Mod 2 = 1 Then
                    ' Odd numbers use the first origin, and even numbers, including 0, use the
                    ' second. The point is passed as strings without a unit suffix, which InDesign
                    ' reads in the document's units.
                    Page.Place(PlaceFile, New Object() {PPX1.ToString, PPY1.ToString})
                Else
                    Page.Place(PlaceFile, New Object() {PPX2.ToString, PPY2.ToString})
                End If
                ' A failed Place stops the whole run, and the pages already placed stay in the
                ' document.
                If Err.Number <> 0 Then
                    MsgBox(Format(pageCounter, "") & "ページ目(" & PlaceFile & ")が貼り込めません。", MsgBoxStyle.Exclamation, "エラー")
                    BarLabel.Visible = False
                    BarLabel2.Visible = False
                    Exit Sub
                Else
                    'トリミング設定
                    '奇数・偶数ページ別に設定する
                    If pageCounter Mod 2 = 1 Then
                        ' Bounds run top, left, bottom, right. With origin 10,20, a 210 by 297
                        ' sheet, trims of 5 left and right and 3 top and bottom, the frame becomes
                        ' top 23, left 15, bottom 314, right 215.
                        If TrimCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                            BoundLeft = PPX1 + TrimLeft
                            BoundTop = PPY1 + TrimTop
                            BoundRight = PPX1 + ToukaWidth - TrimRight
                            BoundBottom = PPY1 + ToukaHeight - TrimBottom
                            ' PageItems.Item(1) is taken as the frame just placed. Trimming runs
                            ' before rotation, so these bounds are set on the frame while it is
                            ' still unrotated.
                            Page.PageItems.Item(1).VisibleBounds = New Object() {Format(BoundTop, ""), Format(BoundLeft, ""), Format(BoundBottom, ""), Format(BoundRight, "")}
                        End If
                        '回転
                        If RotAngle1 <> 0 Then
                            Page.PageItems.Item(1).Rotate(RotAngle1)  '角度
                        End If
                    Else
                        '偶数
                        If TrimCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                            ' This is the same calculation as the odd branch, starting from the
                            ' even origin PPX2, PPY2 instead.
                            BoundLeft = PPX2 + TrimLeft
                            BoundTop = PPY2 + TrimTop
                            BoundRight = PPX2 + ToukaWidth - TrimRight
                            BoundBottom = PPY2 + ToukaHeight - TrimBottom
                            Page.PageItems.Item(1).VisibleBounds = New Object() {Format(BoundTop, ""), Format(BoundLeft, ""), Format(BoundBottom, ""), Format(BoundRight, "")}
                        End If
                        '回転
                        If RotAngle2 <> 0 Then
                            Page.PageItems.Item(1).Rotate(RotAngle2)  '角度
                        End If
                    End If
                    '複製を行う場合の処理
                    If DupCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                        ' The duplicate point is read on every pass but is the same for every
                        ' page. The copy is made after trimming and rotation, so it carries both.
                        DuplicateX = Val(DupX.Text) '左上
                        DuplicateY = Val(DupY.Text) '左上
                        Page.PageItems.Item(1).Duplicate(New Object() {Format(DuplicateX, ""), Format(DuplicateY, "")}) '左上
                    End If
                End If
            Else
                ' With IgnoreNoPageCheck ticked, a missing file is skipped without a message. Its
                ' document page is still kept and the next page is still added, so later numbers
                ' stay in step with PostIndex.
                If IgnoreNoPageCheck.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                    MsgBox(pageCounter.ToString & "番目のページ(" & PlaceFile & ")が見つかりません。", MsgBoxStyle.Exclamation, "エラー")
                    BarLabel.Visible = False
                    BarLabel2.Visible = False
                    Exit Sub
                End If
            End If
            '次のページを追加する
            If RevHaichi = True Then
                ' In reverse order the last number is ToPage, the smallest, so pages are added
                ' while pageCounter is still above it. For example, 10 To 7 adds three pages after
                ' the first, giving four in all.
                If pageCounter > ToPage Then
                    Document.Pages.Add(InDesign.idLocationOptions.idAfter, Document.Pages.Item(PostIndex))
                End If
            Else
                ' In forward order, 3 To 5 adds one page after 3 and one after 4, giving three
                ' document pages.
                If pageCounter < ToPage Then
                    Document.Pages.Add(InDesign.idLocationOptions.idAfter, Document.Pages.Item(PostIndex))
                End If
            End If
            ' After the loop, PostIndex is one past the last filled page. Placing 3 To 5 leaves it
            ' at 4, so the export range below becomes "1-3".
            PostIndex = PostIndex + 1
        Next pageCounter

        '見開きの設定
        If MihirakiCheck.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            ' Facing pages were forced off before the loop and are switched on only here, once all
            ' pages exist, if MihirakiCheck asks for it.
            Document.DocumentPreferences.FacingPages = False
        Else
            '見開きにする場合
            Document.DocumentPreferences.FacingPages = True 'ドキュメント内を見開きにする
        End If
		
		'PDF出力をする場合
        If GoPDFCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
            '出力ファイル名
            PDFName = Trim(PDFFileNameText.Text)
            '必須入力
            If RemoveSpecialChar(PDFName) = "" Then
                ' RemoveSpecialChar is used only for this emptiness test. The file name itself is
                ' later built from the trimmed text unchanged.
                MsgBox("PDF出力ファイル名は必ず指定してください。", MsgBoxStyle.Exclamation, "PDFエラー")
                PDFFileNameText.Focus()
                BarLabel.Visible = False
                BarLabel2.Visible = False
                Exit Sub
            End If
            BarLabel.Text = "PDFに変換中..."
            BarLabel2.Text = ""
            ' Refresh paints the new label text before the long export call blocks the UI thread.
            BarLabel.Refresh()
            BarLabel2.Refresh()
            '範囲
            ' The files were placed on document pages 1 to PostIndex - 1, whatever their numbers.
            idApplication.PDFExportPreferences.PageRange = "1-" & Format(PostIndex - 1, "")
            'PDF標準
            Select Case PDFStdCombo.Text
                ' Export preferences belong to the application. Combo text that matches no case
                ' here or in the selects below leaves InDesign's current value for that setting in
                ' place.
                Case "なし"
                    idApplication.PDFExportPreferences.StandardsCompliance = InDesign.idPDFXStandards.idNone
                Case "PDF/X-1a:2001"
                    idApplication.PDFExportPreferences.StandardsCompliance = InDesign.idPDFXStandards.idPDFX1a2001Standard
                Case "PDF/X-1a:2003"
                    idApplication.PDFExportPreferences.StandardsCompliance = InDesign.idPDFXStandards.idPDFX1a2003Standard
                Case "PDF/X-3:2002"
                    idApplication.PDFExportPreferences.StandardsCompliance = InDesign.idPDFXStandards.idPDFX32002Standard
                Case "PDF/X-3:2003"
                    idApplication.PDFExportPreferences.StandardsCompliance = InDesign.idPDFXStandards.idPDFX32003Standard
            End Select
            '互換性
            Select Case PDFGokanCombo.Text
                Case "Acrobat4(PDF1.3)"
                    idApplication.PDFExportPreferences.AcrobatCompatibility = InDesign.idAcrobatCompatibility.idAcrobat4
                Case "Acrobat5(PDF1.4)"
                    idApplication.PDFExportPreferences.AcrobatCompatibility = InDesign.idAcrobatCompatibility.idAcrobat5
                Case "Acrobat6(PDF1.5)"
                    idApplication.PDFExportPreferences.AcrobatCompatibility = InDesign.idAcrobatCompatibility.idAcrobat6
                Case "Acrobat7(PDF1.6)"
                    idApplication.PDFExportPreferences.AcrobatCompatibility = InDesign.idAcrobatCompatibility.idAcrobat7
            End Select
            '画質の設定
            Select Case ColorSamplingCombo.Text
                Case "バイキュービックダウンサンプリング"
                    idApplication.PDFExportPreferences.ColorBitmapSampling = InDesign.idSampling.idBicubicDownsample
                Case "サブバイキュービックダウンサンプリング"
                    idApplication.PDFExportPreferences.ColorBitmapSampling = InDesign.idSampling.idSubsample
                Case "標準ダウンサンプリング"
                    idApplication.PDFExportPreferences.ColorBitmapSampling = InDesign.idSampling.idDownsample
                Case "ダウンサンプリングなし"
                    idApplication.PDFExportPreferences.ColorBitmapSampling = InDesign.idSampling.idNone
            End Select
            Select Case GraySamplingCombo.Text
                Case "バイキュービックダウンサンプリング"
                    idApplication.PDFExportPreferences.GrayscaleBitmapSampling = InDesign.idSampling.idBicubicDownsample
                Case "サブバイキュービックダウンサンプリング"
                    idApplication.PDFExportPreferences.GrayscaleBitmapSampling = InDesign.idSampling.idSubsample
                Case "標準ダウンサンプリング"
                    idApplication.PDFExportPreferences.GrayscaleBitmapSampling = InDesign.idSampling.idDownsample
                Case "ダウンサンプリングなし"
                    idApplication.PDFExportPreferences.GrayscaleBitmapSampling = InDesign.idSampling.idNone
            End Select
            Select Case MonoSamplingCombo.Text
                Case "バイキュービックダウンサンプリング"
                    idApplication.PDFExportPreferences.MonochromeBitmapSampling = InDesign.idSampling.idBicubicDownsample
                Case "サブバイキュービックダウンサンプリング"
                    idApplication.PDFExportPreferences.MonochromeBitmapSampling = InDesign.idSampling.idSubsample
                Case "標準ダウンサンプリング"
                    idApplication.PDFExportPreferences.MonochromeBitmapSampling = InDesign.idSampling.idDownsample
                Case "ダウンサンプリングなし"
                    idApplication.PDFExportPreferences.MonochromeBitmapSampling = InDesign.idSampling.idNone
            End Select
            '画像圧縮
            Select Case ColorCompressCombo.Text
                ' 自動 selects automatic JPEG compression, not automatic ZIP.
                Case "なし"
                    idApplication.PDFExportPreferences.ColorBitmapCompression = InDesign.idBitmapCompression.idNone
                Case "自動"
                    idApplication.PDFExportPreferences.ColorBitmapCompression = InDesign.idBitmapCompression.idAutomaticJPEG
                Case "JPEG"
                    idApplication.PDFExportPreferences.ColorBitmapCompression = InDesign.idBitmapCompression.idJPEG
                Case "ZIP"
                    idApplication.PDFExportPreferences.ColorBitmapCompression = InDesign.idBitmapCompression.idZip
            End Select
            Select Case GrayCompressCombo.Text
                Case "なし"
                    idApplication.PDFExportPreferences.GrayscaleBitmapCompression = InDesign.idBitmapCompression.idNone
                Case "自動"
                    idApplication.PDFExportPreferences.GrayscaleBitmapCompression = InDesign.idBitmapCompression.idAutomaticJPEG
                Case "JPEG"
                    idApplication.PDFExportPreferences.GrayscaleBitmapCompression = InDesign.idBitmapCompression.idJPEG
                Case "ZIP"
                    idApplication.PDFExportPreferences.GrayscaleBitmapCompression = InDesign.idBitmapCompression.idZip
            End Select
            ' Monochrome uses its own compression enumeration, which adds the CCITT and run-length
            ' choices not offered for colour or gray.
            Select Case MonoCompressCombo.Text
                Case "なし"
                    idApplication.PDFExportPreferences.MonochromeBitmapCompression = InDesign.idMonoBitmapCompression.idNone
                Case "CCITT GROUP3"
                    idApplication.PDFExportPreferences.MonochromeBitmapCompression = InDesign.idMonoBitmapCompression.idCCIT3
                Case "CCITT GROUP4"
                    idApplication.PDFExportPreferences.MonochromeBitmapCompression = InDesign.idMonoBitmapCompression.idCCIT4
                Case "ZIP"
                    idApplication.PDFExportPreferences.MonochromeBitmapCompression = InDesign.idMonoBitmapCompression.idZip
                Case "RLE"
                    idApplication.PDFExportPreferences.MonochromeBitmapCompression = InDesign.idMonoBitmapCompression.idRunLength
            End Select
            '画質
            Select Case ColorGashitsuCombo.Text
                Case "最低"
                    idApplication.PDFExportPreferences.ColorBitmapQuality = InDesign.idCompressionQuality.idMinimum
                Case "低解像度"
                    idApplication.PDFExportPreferences.ColorBitmapQuality = InDesign.idCompressionQuality.idLow
                Case "標準"
                    idApplication.PDFExportPreferences.ColorBitmapQuality = InDesign.idCompressionQuality.idMedium
                Case "高解像度"
                    idApplication.PDFExportPreferences.ColorBitmapQuality = InDesign.idCompressionQuality.idHigh
                Case "最高"
                    idApplication.PDFExportPreferences.ColorBitmapQuality = InDesign.idCompressionQuality.idMaximum
            End Select
            Select Case GrayGashitsuCombo.Text
                Case "最低"
                    idApplication.PDFExportPreferences.GrayscaleBitmapQuality = InDesign.idCompressionQuality.idMinimum
                Case "低解像度"
                    idApplication.PDFExportPreferences.GrayscaleBitmapQuality = InDesign.idCompressionQuality.idLow
                Case "標準"
                    idApplication.PDFExportPreferences.GrayscaleBitmapQuality = InDesign.idCompressionQuality.idMedium
                Case "高解像度"
                    idApplication.PDFExportPreferences.GrayscaleBitmapQuality = InDesign.idCompressionQuality.idHigh
                Case "最高"
                    idApplication.PDFExportPreferences.GrayscaleBitmapQuality = InDesign.idCompressionQuality.idMaximum
            End Select

            'カラー画像dpi
            QQ = Val(ColorDPIText.Text)
            ' Val into the Long QQ rounds first, so 35.6 becomes 36 and passes. Each image class
            ' has its own upper limit: 2400 for colour, 3200 for gray and 6400 for monochrome.
            If QQ < 36 Or QQ > 2400 Then
                MsgBox("カラー画像のdpi設定が不正です。", MsgBoxStyle.Exclamation, "PDFエラー")
                BarLabel.Visible = False
                BarLabel2.Visible = False
                Exit Sub
            End If
            ' The same value is written both as the target resolution and as the threshold above
            ' which images are downsampled.
            idApplication.PDFExportPreferences.ColorBitmapSamplingDPI = QQ
            idApplication.PDFExportPreferences.ThresholdToCompressColor = QQ
            'グレー
            QQ = Val(GrayDPIText.Text)
            If QQ < 36 Or QQ > 3200 Then
                MsgBox("グレー画像のdpi設定が不正です。", MsgBoxStyle.Exclamation, "PDFエラー")
                BarLabel.Visible = False
                BarLabel2.Visible = False
                Exit Sub
            End If
            idApplication.PDFExportPreferences.GrayscaleBitmapSamplingDPI = QQ
            idApplication.PDFExportPreferences.ThresholdToCompressGray = QQ
            'モノクロ
            QQ = Val(MonoDPIText.Text)
            If QQ < 36 Or QQ > 6400 Then
                MsgBox("モノクロ画像のdpi設定が不正です。", MsgBoxStyle.Exclamation, "PDFエラー")
                BarLabel.Visible = False
                BarLabel2.Visible = False
                Exit Sub
            End If
            idApplication.PDFExportPreferences.MonochromeBitmapSamplingDPI = QQ
            idApplication.PDFExportPreferences.ThresholdToCompressMonochrome = QQ

            'その他設定

            'ベクトルフォント設定
            If TextLineArtCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                idApplication.PDFExportPreferences.CompressTextAndLineArt = True
            Else
                idApplication.PDFExportPreferences.CompressTextAndLineArt = False
            End If

            'トリミング設定
            If CropCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                idApplication.PDFExportPreferences.CropImagesToFrames = True
            Else
                idApplication.PDFExportPreferences.CropImagesToFrames = False
            End If

            'サムネイル
            If ThumbnailCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                idApplication.PDFExportPreferences.GenerateThumbnails = True
            Else
                idApplication.PDFExportPreferences.GenerateThumbnails = False
            End If

            '情報
            If PageInformationCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
                'ステータス情報の印刷を有効化する
                idApplication.PDFExportPreferences.PageInformationMarks = True
            Else
                'ステータス情報の印刷を無効化する
                idApplication.PDFExportPreferences.PageInformationMarks = False
            End If


            '印刷マーク
            If UseTomboCheck.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                '塗り足ししない

                idApplication.PDFExportPreferences.BleedMarks = False
                ' Without printer's marks, the export ignores the document bleed and sets all four
                ' export bleed values to 0, so the bleed given to a new document does not appear
                ' in the PDF.
                idApplication.PDFExportPreferences.UseDocumentBleedWithPDF = False

                idApplication.PDFExportPreferences.BleedBottom = 0
                idApplication.PDFExportPreferences.BleedInside = 0
                idApplication.PDFExportPreferences.BleedOutside = 0
                idApplication.PDFExportPreferences.BleedTop = 0
                idApplication.PDFExportPreferences.CropMarks = False

                idApplication.PDFExportPreferences.RegistrationMarks = False
            Else
                '塗り足しする
                If TomboCheck1.CheckState = System.Windows.Forms.CheckState.Checked Then
                    idApplication.PDFExportPreferences.BleedMarks = True
                Else
                    idApplication.PDFExportPreferences.BleedMarks = False
                End If
                If TomboCheck2.CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' TomboCheck2 switches the document bleed and the crop marks together, while
                    ' bleed marks and registration marks each have their own check box.
                    idApplication.PDFExportPreferences.UseDocumentBleedWithPDF = True
                    idApplication.PDFExportPreferences.CropMarks = True
                Else
                    idApplication.PDFExportPreferences.UseDocumentBleedWithPDF = False
                    idApplication.PDFExportPreferences.CropMarks = False
                End If

                If TomboCheck3.CheckState = System.Windows.Forms.CheckState.Checked Then
                    idApplication.PDFExportPreferences.RegistrationMarks = True
                Else
                    idApplication.PDFExportPreferences.RegistrationMarks = False
                End If
                ' Mark style and mark weight are set only in this marks branch, and unmatched text
                ' keeps the current value.
                Select Case TomboCombo1.Text
                    Case "西洋トンボ"
                        idApplication.PDFExportPreferences.PDFMarkType = InDesign.idMarkTypes.idDefault
                    Case "丸付きセンター"
                        idApplication.PDFExportPreferences.PDFMarkType = InDesign.idMarkTypes.idJMarkWithCircle
                    Case "丸なしセンター"
                        idApplication.PDFExportPreferences.PDFMarkType = InDesign.idMarkTypes.idJMarkWithoutCircle
                End Select
                Select Case TomboCombo2.Text
                    Case "0.125pt"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP125pt
                    Case "0.25pt"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP25pt
                    Case "0.50pt"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP50pt
                    Case "0.05mm"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP05mm
                    Case "0.07mm"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP07mm
                    Case "0.10mm"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP10mm
                    Case "0.15mm"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP15mm
                    Case "0.20mm"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP20mm
                    Case "0.30mm"
                        idApplication.PDFExportPreferences.PrinterMarkWeight = InDesign.idPDFMarkWeight.idP30mm
                End Select
            End If
            'Color
            idApplication.PDFExportPreferences.ColorBars = False
            idApplication.PDFExportPreferences.ExportLayers = False
            idApplication.PDFExportPreferences.ExportGuidesAndGrids = False
            'シミュレーション
            '通常はfalseでいい
            idApplication.PDFExportPreferences.SimulateOverprint = False

            'ファイル名
            Fname = RawPath & Trim(PDFFileNameText.Text)
            ' The extension test ignores case, so "Report.Pdf" is kept as it is and "Report"
            ' becomes "Report.pdf".
            If UCase(VB.Right(Fname, 4)) <> ".PDF" Then
                Fname = Fname & ".pdf"
            End If
            'PDF書き出し
            Err.Clear()
            ' The export targets idApplication.ActiveDocument rather than the Document variable
            ' used above.
            idApplication.ActiveDocument.Export(InDesign.idExportFormat.idPDFType, Fname)
            ' A failed export only shows a message. The run still reaches the end and hides the
            ' labels.
            If Err.Number <> 0 Then
                MsgBox("PDF(" & Fname & ")が書き出せません。", MsgBoxStyle.Exclamation, "PDFエラー")
            End If
        End If

        ' The labels are hidden here on the normal path, and by each early exit taken after they
        ' were made visible.
        BarLabel.Visible = False
        BarLabel2.Visible = False
	End Sub
End Class
