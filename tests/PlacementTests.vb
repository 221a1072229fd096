''' <summary>配置開始 (StartButton) driving the InDesign stand-in, with files the tests make.</summary>
Public Class PlacementTests
    <Fact>
    Public Sub PatternFilesGoIntoANewDocumentPositionedTrimmedRotatedAndDuplicated()
        ' With name scan, separator -, three digits and extension tif, page n's file is
        ' scan-00n.tif; page 1, for example, gives scan & - & 001 & .tif.
        Dim folder As String = Ui.NewFolder("scan-001.tif", "scan-002.tif", "scan-003.tif")
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Text = folder
                       main.NameText.Text = "scan"
                       main.KugiriText.Text = "-"
                       main.TypesOption(1).Checked = True
                       main.KakuchoshiText.Text = "tif"
                       main.KetaCombo.Text = "3"
                       main.FromText.Text = "1"
                       main.ToText.Text = "3"
                       main.UnitCombo.Text = "cm"
                       main.DaishiCombo.Text = "カスタム"
                       main.WidthText.Text = "100"
                       main.HeightText.Text = "200"
                       main.BleedText.Text = "5"
                       ' With facing pages on, the listing puts pages 1 and 3 at X,Y 10,20 and
                       ' page 2 at X1,Y1 30,40.
                       main.MihirakiCheck.CheckState = CheckState.Checked
                       main.XText.Text = "10"
                       main.YText.Text = "20"
                       main.X1Text.Text = "30"
                       main.Y1Text.Text = "40"
                       main.TrimCheck.CheckState = CheckState.Checked
                       main.TLText.Text = "1"
                       main.TRText.Text = "2"
                       main.TUText.Text = "3"
                       main.TDText.Text = "4"
                       main.RotText1.Text = "90"
                       main.DupCheck.CheckState = CheckState.Checked
                       main.DupX.Text = "7"
                       main.DupY.Text = "8"
                       main.StartButton.PerformClick()
                       ' No message means every page was placed, and BarLabel is not visible once
                       ' the run has ended.
                       Assert.Empty(dialogs.Messages)
                       Assert.False(main.BarLabel.Visible)
                   End Using
               End Sub)
        Dim listing() As String = Ui.Listing()
        ' The custom 100 by 200 is listed as 10 x 20 under cm, while the bleed 5 is listed
        ' unchanged on all four sides.
        Assert.Equal({"Export: idPDFType", "Units: idCentimeters x idCentimeters", "Page size: 10 x 20",
                      "Bleed: uniform True, top 5, bottom 5, inside 5, outside 5", "Facing pages: True"}, listing.Take(5))
        Assert.Equal(3, Ui.PageCount(listing))
        ' The expected paths join folder and file with a backslash, as the program builds them,
        ' whatever the platform's separator.
        Dim file1 As String = folder & "\scan-001.tif"
        ' Items come front first: the duplicate at DupX,DupY 7,8, then the original at 10,20, both
        ' with the same bounds. The first two bounds are Y plus the top trim and X plus the left
        ' trim: 20+3=23 and 10+1=11. RotText1 90 turns page 1's items, while page 2 stays at angle
        ' 0.
        Assert.Equal({"file " & file1 & ", PDF page -, point 7,8, bounds 23,11,36,18, angle 90",
                      "file " & file1 & ", PDF page -, point 10,20, bounds 23,11,36,18, angle 90"}, Ui.PageItems(listing, 1))
        Dim file2 As String = folder & "\scan-002.tif"
        ' Page 2 follows the same rule with X1,Y1: 40+3=43 and 30+1=31.
        Assert.Equal({"file " & file2 & ", PDF page -, point 7,8, bounds 43,31,56,38, angle 0",
                      "file " & file2 & ", PDF page -, point 30,40, bounds 43,31,56,38, angle 0"}, Ui.PageItems(listing, 2))
        ' Only page 3's original is checked: it is back at X,Y 10,20, second behind its duplicate.
        Assert.Contains("scan-003.tif, PDF page -, point 10,20,", Ui.PageItems(listing, 3)(1))
    End Sub

    <Fact>
    Public Sub OnePdfHoldsEveryPage()
        ' One PDF file covers all pages: document page n places page n of book.pdf, for n from 1
        ' to ToText 3.
        Dim folder As String = Ui.NewFolder("book.pdf")
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Text = folder
                       main.NameText.Text = "book"
                       main.PDFCropCombo.Text = "トリミング"
                       main.ToText.Text = "3"
                       main.StartButton.PerformClick()
                       Assert.Empty(dialogs.Messages)
                   End Using
               End Sub)
        Dim listing() As String = Ui.Listing()
        ' The third listing line is the page size, and with the fresh defaults it is 210 x 297.
        Assert.Equal("Page size: 210 x 297", listing(2))
        Assert.Equal(3, Ui.PageCount(listing))
        For page As Integer = 1 To 3
            ' The crop chosen as トリミング is listed as idCropTrim; no position or trim was set, so
            ' the point is 0,0 and there are no bounds.
            Assert.Equal({"file " & folder & "\book.pdf, PDF page " & page & " (idCropTrim), point 0,0, bounds -, angle 0"},
                         Ui.PageItems(listing, page))
        Next
    End Sub

    <Fact>
    Public Sub FilesWhoseNamesBeginWithThePageNumberInEitherOrder()
        ' In this mode a file is taken for a page when its name starts with that number, leading
        ' zeros allowed. So 01 cover.tif is page 1, while 12 back.tif is taken for neither page 1
        ' nor page 2.
        Dim folder As String = Ui.NewFolder("12 back.tif", "01 cover.tif", "2 text.tif", "3 notes.txt")
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Text = folder
                       main.NameOption(1).Checked = True
                       main.TypesOption(1).Checked = True
                       main.ToText.Text = "2"
                       main.StartButton.PerformClick()
                       Dim listing() As String = Ui.Listing()
                       Assert.Equal(2, Ui.PageCount(listing))
                       Assert.StartsWith("file " & folder & "\01 cover.tif,", Ui.PageItems(listing, 1)(0))
                       Assert.StartsWith("file " & folder & "\2 text.tif,", Ui.PageItems(listing, 2)(0))

                       ' From 2 to 1 asks for reverse order; Yes places file 2 on the first page.
                       main.FromText.Text = "2"
                       main.ToText.Text = "1"
                       dialogs.Answers.Enqueue(MsgBoxResult.Yes)
                       main.StartButton.PerformClick()
                       ' This question is the only message of the whole test, so the first,
                       ' forward run asked nothing.
                       Assert.Equal({"逆順に配置しますか？"}, dialogs.Messages)
                       listing = Ui.Listing()
                       Assert.Equal(2, Ui.PageCount(listing))
                       Assert.StartsWith("file " & folder & "\2 text.tif,", Ui.PageItems(listing, 1)(0))
                       Assert.StartsWith("file " & folder & "\01 cover.tif,", Ui.PageItems(listing, 2)(0))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenDocumentTakesTheNextRunWithItsOwnPageSize()
        ' With only NameText a and page 1 set, the default separator and digits give a_ページ_01.tif,
        ' and b_ページ_01.tif serves the second run.
        Dim folder As String = Ui.NewFolder("a_ページ_01.tif", "b_ページ_01.tif")
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Text = folder
                       main.TypesOption(1).Checked = True
                       main.NameText.Text = "a"
                       main.ToText.Text = "1"
                       main.DaishiCombo.Text = "A5横"
                       main.StartButton.PerformClick()
                       Dim document As InDesign.Document = New InDesign.Application().ActiveDocument

                       ' With DaishiOption(0) the second run adds to the open document:
                       ' Assert.Same shows no new document was made, and the listing still has one
                       ' page.
                       main.DaishiOption(0).Checked = True
                       main.NameText.Text = "b"
                       main.TrimCheck.CheckState = CheckState.Checked
                       main.StartButton.PerformClick()
                       Assert.Empty(dialogs.Messages)
                       Assert.Same(document, New InDesign.Application().ActiveDocument)
                   End Using
               End Sub)
        Dim listing() As String = Ui.Listing()
        Assert.Equal(1, Ui.PageCount(listing))
        ' b's item lies in front of a's. With TrimCheck on and the default trim values, b's bounds
        ' are the open document's page, 0,0,148,210: 148 high and 210 wide, the A5横 of the first
        ' run rather than a new paper size.
        Assert.Equal({"file " & folder & "\b_ページ_01.tif, PDF page -, point 0,0, bounds 0,0,148,210, angle 0",
                      "file " & folder & "\a_ページ_01.tif, PDF page -, point 0,0, bounds -, angle 0"}, Ui.PageItems(listing, 1))
    End Sub

    <Fact>
    Public Sub PdfExportListsTheChosenSettings()
        ' The files start at page 2 but fill document pages 1 and 2, so the exported PageRange is
        ' 1-2.
        Dim folder As String = Ui.NewFolder("p_ページ_02.tif", "p_ページ_03.tif")
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Text = folder
                       main.TypesOption(1).Checked = True
                       main.NameText.Text = "p"
                       main.FromText.Text = "2"
                       main.ToText.Text = "3"
                       main.GoPDFCheck.CheckState = CheckState.Checked
                       main.PDFFileNameText.Text = "out"
                       main.PDFStdCombo.Text = "PDF/X-3:2002"
                       main.PDFGokanCombo.Text = "Acrobat6(PDF1.5)"
                       main.ColorSamplingCombo.Text = "標準ダウンサンプリング"
                       main.GraySamplingCombo.Text = "ダウンサンプリングなし"
                       main.MonoSamplingCombo.Text = "サブバイキュービックダウンサンプリング"
                       main.ColorCompressCombo.Text = "JPEG"
                       main.GrayCompressCombo.Text = "ZIP"
                       main.MonoCompressCombo.Text = "CCITT GROUP4"
                       main.ColorGashitsuCombo.Text = "高解像度"
                       main.GrayGashitsuCombo.Text = "最低"
                       ' ColorDPI 350 is listed both as ColorBitmapSamplingDPI and as
                       ' ThresholdToCompressColor, while the gray 600 and mono 1200 come from the
                       ' defaults.
                       main.ColorDPIText.Text = "350"
                       main.TextLineArtCheck.CheckState = CheckState.Unchecked
                       main.PageInformationCheck.CheckState = CheckState.Checked
                       main.UseTomboCheck.CheckState = CheckState.Checked
                       ' Only mark checks 1 and 3 are ticked; of the listed marks, BleedMarks and
                       ' RegistrationMarks come out True, and CropMarks and ColorBars False.
                       main.TomboCheck1.CheckState = CheckState.Checked
                       main.TomboCheck3.CheckState = CheckState.Checked
                       ' 西洋トンボ is listed as idDefault and 0.25pt as idP25pt.
                       main.TomboCombo1.Text = "西洋トンボ"
                       main.TomboCombo2.Text = "0.25pt"
                       main.StartButton.PerformClick()
                       Assert.Empty(dialogs.Messages)
                   End Using
               End Sub)
        Dim listing() As String = File.ReadAllLines(Path.Combine(folder, "out.pdf"))
        Assert.Equal(2, Ui.PageCount(listing))
        For Each setting As String In {"PageRange: 1-2", "StandardsCompliance: idPDFX32002Standard", "AcrobatCompatibility: idAcrobat6",
                                       "ColorBitmapSampling: idDownsample", "GrayscaleBitmapSampling: idNone", "MonochromeBitmapSampling: idSubsample",
                                       "ColorBitmapCompression: idJPEG", "GrayscaleBitmapCompression: idZip", "MonochromeBitmapCompression: idCCIT4",
                                       "ColorBitmapQuality: idHigh", "GrayscaleBitmapQuality: idMinimum",
                                       "ColorBitmapSamplingDPI: 350", "ThresholdToCompressColor: 350", "GrayscaleBitmapSamplingDPI: 600", "MonochromeBitmapSamplingDPI: 1200",
                                       "CompressTextAndLineArt: False", "CropImagesToFrames: True", "GenerateThumbnails: False", "PageInformationMarks: True",
                                       "BleedMarks: True", "UseDocumentBleedWithPDF: False", "CropMarks: False", "RegistrationMarks: True",
                                       "PDFMarkType: idDefault", "PrinterMarkWeight: idP25pt", "ColorBars: False", "SimulateOverprint: False"}
            ' Contains finds each line anywhere in the listing, so the order of the settings is
            ' not tested.
            Assert.Contains(setting, listing)
        Next
    End Sub

    <Fact>
    Public Sub MissingOrUnplaceableFilesEmptyPdfNameAndBadDpiStopTheRun()
        ' Pages 1 and 3 exist as tif and page 2 does not, while page 1 also exists as dat for the
        ' last run.
        Dim folder As String = Ui.NewFolder("m_ページ_01.tif", "m_ページ_03.tif", "m_ページ_01.dat")
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Text = folder
                       main.TypesOption(1).Checked = True
                       main.NameText.Text = "m"
                       main.ToText.Text = "4"
                       main.StartButton.PerformClick()
                       ' To 4 needs m_ページ_04.tif, which is missing, so the run is refused with the
                       ' end-file message.
                       Assert.Equal({"終了ファイルが存在しません。"}, dialogs.Messages)

                       main.ToText.Text = "3"
                       main.StartButton.PerformClick()
                       ' Messages keeps every text, so the second message is at index 1. With To 3
                       ' the end file exists, and the missing page 2 stops the run.
                       Assert.Equal("2番目のページ(" & folder & "\m_ページ_02.tif)が見つかりません。", dialogs.Messages(1))
                       Assert.False(main.BarLabel.Visible)
                       ' The document left by the stopped run has two pages, the failing page
                       ' included.
                       Assert.Equal(2, Ui.PageCount(Ui.Listing()))

                       ' With ない頁は無視 the page of the missing file stays empty.
                       main.IgnoreNoPageCheck.CheckState = CheckState.Checked
                       main.StartButton.PerformClick()
                       Dim listing() As String = Ui.Listing()
                       ' All three pages exist, and page 3 holds only the one item of
                       ' m_ページ_03.tif.
                       Assert.Equal(3, Ui.PageCount(listing))
                       Assert.Empty(Ui.PageItems(listing, 2))
                       Assert.Single(Ui.PageItems(listing, 3))

                       main.GoPDFCheck.CheckState = CheckState.Checked
                       ' A name of just colons is refused with the message that a PDF file name
                       ' must be given.
                       main.PDFFileNameText.Text = "::"
                       main.StartButton.PerformClick()
                       Assert.Equal("PDF出力ファイル名は必ず指定してください。", dialogs.Messages(2))

                       main.PDFFileNameText.Text = "out"
                       ' Once the file name is accepted, 30 dpi for colour images is refused.
                       main.ColorDPIText.Text = "30"
                       main.StartButton.PerformClick()
                       Assert.Equal("カラー画像のdpi設定が不正です。", dialogs.Messages(3))

                       ' InDesign fails to place a file of a format it does not read.
                       main.KakuchoshiText.Text = "dat"
                       main.ToText.Text = "1"
                       ' ColorDPI is still 30 here, yet the message is the placement failure, so a
                       ' file that cannot be placed stops the run before the dpi is checked.
                       main.StartButton.PerformClick()
                       Assert.Equal("1ページ目(" & folder & "\m_ページ_01.dat)が貼り込めません。", dialogs.Messages(4))
                       ' Six clicks gave five messages; only the run with ない頁は無視 ran without one.
                       Assert.Equal(5, dialogs.Messages.Count)
                   End Using
               End Sub)
        ' No refused run wrote a PDF into the folder.
        Assert.Empty(Directory.GetFiles(folder, "*.pdf"))
    End Sub
End Class
