' Holds the main window's event code: it keeps numeric text boxes within range, stops the keyboard
' from editing the pick-lists, and turns dependent inputs on and off to match the checkbox or list
' they depend on. When the form closes, every control's value is written with SaveSetting under
' the COMMON section, and the folder history is written to a text file. Each Enter handler selects
' the whole field so that typing replaces the old value. CheckDupCheck and CheckPDFCheck hold the
' enable rules apart from their handlers, so they can be applied whenever the state must be
' refreshed.
Option Strict Off
Option Explicit On
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

#Region "フォームイベントのコード"

#Region "MainForm"


    ''' <summary>
    ''' Val reads only the leading number, so "-3" gives -3 and the box is reset to "0", while "abc"
    ''' or an empty box gives 0 and is left alone. Setting Text raises TextChanged again, but "0"
    ''' passes the test, so the reset does not loop.
    ''' </summary>
    Private Sub BleedText_TextChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles BleedText.TextChanged
        If Val(BleedText.Text) < 0 Then
            BleedText.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on focus means the first key typed replaces the old value instead
    ''' of adding to it. The other Enter handlers in this form do the same for their own controls.
    ''' </summary>
    Private Sub BleedText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles BleedText.Enter
        BleedText.SelectionStart = 0
        BleedText.SelectionLength = Len(BleedText.Text)

    End Sub

    ''' <summary>
    ''' Makes the list pick-only from the keyboard by marking every key handled.
    ''' </summary>
    Private Sub ColorCompressCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles ColorCompressCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Discards typed characters so the text can only be one of the list items.
    ''' </summary>
    Private Sub ColorCompressCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles ColorCompressCombo.KeyPress
        eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Blocks keyboard editing of this list so that it can only be set by picking an item. The
    ''' other KeyDown/KeyPress pairs that set Handled in this form do the same for their own lists.
    ''' </summary>
    Private Sub ColorGashitsuCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles ColorGashitsuCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub ColorGashitsuCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles ColorGashitsuCombo.KeyPress
        eventArgs.Handled = True
    End Sub

    Private Sub ColorSamplingCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles ColorSamplingCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub ColorSamplingCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles ColorSamplingCombo.KeyPress
        eventArgs.Handled = True
    End Sub


    ''' <summary>
    ''' The width and height boxes are used only when the paper list reads exactly "カスタム"; any other
    ''' text disables them. The same test runs in SelectedIndexChanged below, so the boxes follow
    ''' the list whether its text or its selected index is the change that gets raised.
    ''' </summary>
    Private Sub DaishiCombo_TextChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles DaishiCombo.TextChanged
        If DaishiCombo.Text = "カスタム" Then
            WidthText.Enabled = True
            HeightText.Enabled = True
        Else
            WidthText.Enabled = False
            HeightText.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Repeats the TextChanged rule. If the rule changes, both handlers must change together, or
    ''' the two events will leave the boxes in different states.
    ''' </summary>
    Private Sub DaishiCombo_SelectedIndexChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles DaishiCombo.SelectedIndexChanged
        If DaishiCombo.Text = "カスタム" Then
            WidthText.Enabled = True
            HeightText.Enabled = True
        Else
            WidthText.Enabled = False
            HeightText.Enabled = False
        End If

    End Sub


    Private Sub DaishiCombo_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles DaishiCombo.Enter
        DaishiCombo.SelectionStart = 0
        DaishiCombo.SelectionLength = Len(DaishiCombo.Text)
    End Sub

    ''' <summary>
    ''' KeyDown and KeyPress are both marked handled, so this list can be changed only by picking
    ''' from it. That keeps its text one of its items, which the "カスタム" test above depends on.
    ''' </summary>
    Private Sub DaishiCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles DaishiCombo.KeyDown
        eventArgs.Handled = True

    End Sub

    Private Sub DaishiCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles DaishiCombo.KeyPress
        eventArgs.Handled = True
    End Sub


    ''' <summary>
    ''' Any change to the check state, Indeterminate included, goes through CheckDupCheck, which is
    ''' the single place that decides whether the offsets can be edited.
    ''' </summary>
    Private Sub DupCheck_CheckStateChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles DupCheck.CheckStateChanged
        CheckDupCheck()
    End Sub

    ''' <summary>
    ''' Only Checked enables the offsets. Unchecked and Indeterminate both disable them. Kept
    ''' apart from the handler so the rule can be applied without a state change.
    ''' </summary>
    Sub CheckDupCheck()

        If DupCheck.CheckState = CheckState.Checked Then
            DupX.Enabled = True
            DupY.Enabled = True
        Else
            DupX.Enabled = False
            DupY.Enabled = False
        End If

    End Sub

    Private Sub DupX_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles DupX.Enter
        DupX.SelectionStart = 0
        DupX.SelectionLength = Len(DupX.Text)
    End Sub

    Private Sub DupY_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles DupY.Enter
        DupY.SelectionStart = 0
        DupY.SelectionLength = Len(DupY.Text)
    End Sub

    ''' <summary>
    ''' Close is called first so that FormClosing runs and saves the settings and the folder
    ''' history. End then stops the whole process, even if other forms are open.
    ''' </summary>
    Private Sub EndButton_Click( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles EndButton.Click
        Me.Close()
        End

    End Sub

    ''' <summary>
    ''' Each value written here is stored under AppName in the COMMON section, with the control's
    ''' name as the key. Check states are saved as their numbers (0, 1 or 2) because Option Strict
    ''' Off lets them convert to strings.
    ''' </summary>
    Private Sub MainForm_FormClosing( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs _
    ) Handles Me.FormClosing

        ' Loop index for writing the folder history; it counts from 1, and each item is read at i
        ' - 1.
        Dim i As Integer

        'ｴﾗｰｼｮﾘ
        On Error Resume Next

        '前回起動時の状態を記録しておく

        SaveSetting(AppName, "COMMON", "PathText", PathText.Text)
        SaveSetting(AppName, "COMMON", "NameText", NameText.Text)
        SaveSetting(AppName, "COMMON", "KugiriText", KugiriText.Text)
        SaveSetting(AppName, "COMMON", "KakuchoshiText", KakuchoshiText.Text)
        SaveSetting(AppName, "COMMON", "IgnoreNoPageCheck", IgnoreNoPageCheck.CheckState)
        SaveSetting(AppName, "COMMON", "XText", XText.Text)
        SaveSetting(AppName, "COMMON", "YText", YText.Text)
        SaveSetting(AppName, "COMMON", "X1Text", X1Text.Text)
        SaveSetting(AppName, "COMMON", "Y1Text", Y1Text.Text)
        SaveSetting(AppName, "COMMON", "KetaCombo", KetaCombo.Text)
        SaveSetting(AppName, "COMMON", "FromText", FromText.Text)
        SaveSetting(AppName, "COMMON", "ToText", ToText.Text)
        SaveSetting(AppName, "COMMON", "DaishiCombo", DaishiCombo.Text)
        SaveSetting(AppName, "COMMON", "WidthText", WidthText.Text)
        SaveSetting(AppName, "COMMON", "HeightText", HeightText.Text)
        SaveSetting(AppName, "COMMON", "MihirakiCheck", MihirakiCheck.CheckState)
        SaveSetting(AppName, "COMMON", "BleedText", BleedText.Text)
        SaveSetting(AppName, "COMMON", "TLText", TLText.Text)
        SaveSetting(AppName, "COMMON", "TRText", TRText.Text)
        SaveSetting(AppName, "COMMON", "TUText", TUText.Text)
        SaveSetting(AppName, "COMMON", "TDText", TDText.Text)
        SaveSetting(AppName, "COMMON", "TrimCheck", TrimCheck.CheckState)
        SaveSetting(AppName, "COMMON", "DupX", DupX.Text)
        SaveSetting(AppName, "COMMON", "DupY", DupY.Text)
        SaveSetting(AppName, "COMMON", "DupCheck", DupCheck.CheckState)
        SaveSetting(AppName, "COMMON", "RotText1", RotText1.Text)
        SaveSetting(AppName, "COMMON", "RotText2", RotText2.Text)
        SaveSetting(AppName, "COMMON", "UnitCombo", UnitCombo.Text)
        SaveSetting(AppName, "COMMON", "PDFCropCombo", PDFCropCombo.Text)


        ' An option pair is saved as "0" only when its first button is checked. Any other state,
        ' including neither button being checked, is saved as "1".
        If TypesOption(0).Checked = True Then
            SaveSetting(AppName, "COMMON", "TypesOption", "0")
        Else
            SaveSetting(AppName, "COMMON", "TypesOption", "1")
        End If

        ' Saved by the same rule as TypesOption: "0" only when the first button is checked, "1" in
        ' every other case.
        If DaishiOption(0).Checked = True Then
            SaveSetting(AppName, "COMMON", "DaishiOption", "0")
        Else
            SaveSetting(AppName, "COMMON", "DaishiOption", "1")
        End If

        SaveSetting(AppName, "COMMON", "GoPDFCheck", GoPDFCheck.CheckState)
        SaveSetting(AppName, "COMMON", "PDFFileNameText", PDFFileNameText.Text)
        SaveSetting(AppName, "COMMON", "PDFStdCombo", PDFStdCombo.Text)
        SaveSetting(AppName, "COMMON", "PDFGokanCombo", PDFGokanCombo.Text)
        SaveSetting(AppName, "COMMON", "ColorSamplingCombo", ColorSamplingCombo.Text)
        SaveSetting(AppName, "COMMON", "ColorGashitsuCombo", ColorGashitsuCombo.Text)
        SaveSetting(AppName, "COMMON", "ColorCompressCombo", ColorCompressCombo.Text)
        SaveSetting(AppName, "COMMON", "ColorDPIText", ColorDPIText.Text)
        SaveSetting(AppName, "COMMON", "GraySamplingCombo", GraySamplingCombo.Text)
        SaveSetting(AppName, "COMMON", "GrayGashitsuCombo", GrayGashitsuCombo.Text)
        SaveSetting(AppName, "COMMON", "GrayCompressCombo", GrayCompressCombo.Text)
        SaveSetting(AppName, "COMMON", "GrayDPIText", GrayDPIText.Text)
        SaveSetting(AppName, "COMMON", "MonoSamplingCombo", MonoSamplingCombo.Text)
        SaveSetting(AppName, "COMMON", "MonoCompressCombo", MonoCompressCombo.Text)
        SaveSetting(AppName, "COMMON", "MonoDPIText", MonoDPIText.Text)
        SaveSetting(AppName, "COMMON", "TextLineArtCheck", TextLineArtCheck.CheckState)
        SaveSetting(AppName, "COMMON", "ThumbnailCheck", ThumbnailCheck.CheckState)
        SaveSetting(AppName, "COMMON", "CropCheck", CropCheck.CheckState)
        SaveSetting(AppName, "COMMON", "PageInformationCheck", PageInformationCheck.CheckState)

        SaveSetting(AppName, "COMMON", "TomboCheck1", TomboCheck1.CheckState)
        SaveSetting(AppName, "COMMON", "TomboCheck2", TomboCheck2.CheckState)
        SaveSetting(AppName, "COMMON", "TomboCheck3", TomboCheck3.CheckState)
        SaveSetting(AppName, "COMMON", "TomboCombo1", TomboCombo1.Text)
        SaveSetting(AppName, "COMMON", "TomboCombo2", TomboCombo2.Text)

        SaveSetting(AppName, "COMMON", "UseTomboCheck", UseTomboCheck.CheckState)

        ' Saved by the same rule as the other option pairs: "0" for the first button, "1" in every
        ' other case.
        If NameOption(0).Checked = True Then
            SaveSetting(AppName, "COMMON", "NameOption", "0")
        Else
            SaveSetting(AppName, "COMMON", "NameOption", "1")
        End If

        ' A WindowState of 1 is FormWindowState.Minimized. While the window is minimized, Left and
        ' Top are not where it was shown, so the position saved last time is kept. A maximized or
        ' normal window saves its current position.
        If Me.WindowState <> 1 Then
            SaveSetting(AppName, "COMMON", "MeLeft", Me.Left)
            SaveSetting(AppName, "COMMON", "MeTop", Me.Top)
        End If

        ' OpenMode.Output rewrites the file from the start, so the file always mirrors the current
        ' list in display order, one path per line. An empty list leaves an empty file. File
        ' number 1 is fixed, and under Resume Next an error here is passed over and the closing
        ' continues.
        FileOpen(1, CDir & "pathtext.txt", OpenMode.Output)
        For i = 1 To PathText.Items.Count
            PrintLine(1, PathText.Items(i - 1).ToString)
        Next i
        FileClose(1)

    End Sub

#End Region

#Region "FromText"


    ''' <summary>
    ''' A start value of zero or less, or one with no leading number, is reset to "1". Clearing the
    ''' box therefore puts "1" back at once, and typing "0" becomes "1". The new text passes the
    ''' test, so setting it does not loop.
    ''' </summary>
    Private Sub FromText_TextChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles FromText.TextChanged
        If Val(FromText.Text) <= 0 Then
            FromText.Text = "1"
        End If
    End Sub

    Private Sub FromText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles FromText.Enter
        FromText.SelectionStart = 0
        FromText.SelectionLength = Len(FromText.Text)
    End Sub

#End Region

#Region "GoPDFCheck"


    ''' <summary>
    ''' Every check-state change goes through CheckPDFCheck, so the PDF options follow GoPDFCheck
    ''' from one place.
    ''' </summary>
    Private Sub GoPDFCheck_CheckStateChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles GoPDFCheck.CheckStateChanged
        Call CheckPDFCheck()
    End Sub

    ''' <summary>
    ''' Only Unchecked disables the PDF options. Checked and indeterminate both enable them.
    ''' </summary>
    Sub CheckPDFCheck()
        'PDFする際のエッセンスのチェックボックス
        If GoPDFCheck.CheckState = CheckState.Unchecked Then
            ' The trim-mark controls are set here and then set again below. The repeat gives the
            ' same result and is harmless, but these controls appear twice in each branch, so any
            ' edit to them is needed in both places.
            PDFStdCombo.Enabled = False
            PDFGokanCombo.Enabled = False
            ColorSamplingCombo.Enabled = False
            ColorDPIText.Enabled = False
            ColorGashitsuCombo.Enabled = False
            ColorCompressCombo.Enabled = False

            GraySamplingCombo.Enabled = False
            GrayDPIText.Enabled = False
            GrayGashitsuCombo.Enabled = False
            GrayCompressCombo.Enabled = False

            MonoSamplingCombo.Enabled = False
            MonoDPIText.Enabled = False
            MonoCompressCombo.Enabled = False

            TextLineArtCheck.Enabled = False
            CropCheck.Enabled = False
            TomboCheck1.Enabled = False
            TomboCheck2.Enabled = False
            TomboCheck3.Enabled = False
            TomboCombo1.Enabled = False
            TomboCombo2.Enabled = False

            ThumbnailCheck.Enabled = False
            PageInformationCheck.Enabled = False

            UseTomboCheck.Enabled = False
            TomboCheck1.Enabled = False
            TomboCheck2.Enabled = False
            TomboCheck3.Enabled = False
            TomboCombo1.Enabled = False
            TomboCombo2.Enabled = False

        Else
            ' Everything is enabled first. SetTomboCheck is called last, so any Enabled value it
            ' sets on the trim-mark controls wins over this blanket enable. The disabled branch
            ' does not call it, so those controls stay off there.
            PDFStdCombo.Enabled = True
            PDFGokanCombo.Enabled = True
            ColorSamplingCombo.Enabled = True
            ColorDPIText.Enabled = True
            ColorGashitsuCombo.Enabled = True
            ColorCompressCombo.Enabled = True

            GraySamplingCombo.Enabled = True
            GrayDPIText.Enabled = True
            GrayGashitsuCombo.Enabled = True
            GrayCompressCombo.Enabled = True

            MonoSamplingCombo.Enabled = True
            MonoDPIText.Enabled = True
            MonoCompressCombo.Enabled = True

            TextLineArtCheck.Enabled = True
            CropCheck.Enabled = True
            TomboCheck1.Enabled = True
            TomboCheck2.Enabled = True
            TomboCheck3.Enabled = True
            TomboCombo1.Enabled = True
            TomboCombo2.Enabled = True

            ThumbnailCheck.Enabled = True
            PageInformationCheck.Enabled = True

            UseTomboCheck.Enabled = True
            TomboCheck1.Enabled = True
            TomboCheck2.Enabled = True
            TomboCheck3.Enabled = True
            TomboCombo1.Enabled = True
            TomboCombo2.Enabled = True
            ' Must stay after the blanket enable. Moving it earlier would let the lines above
            ' override whatever it decides.
            SetTomboCheck()
        End If
    End Sub

#End Region

#Region "GrayCompressCombo"

    Private Sub GrayCompressCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles GrayCompressCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub GrayCompressCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles GrayCompressCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "GraySamplingCombo"


    Private Sub GraySamplingCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles GraySamplingCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub GraySamplingCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles GraySamplingCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "HeightText"


    ''' <summary>
    ''' Same rule as FromText: a height of zero or less, or one that is not numeric, becomes "1".
    ''' This keeps a custom paper height positive even while the box is being edited.
    ''' </summary>
    Private Sub HeightText_TextChanged( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles HeightText.TextChanged
        If Val(HeightText.Text) <= 0 Then
            HeightText.Text = "1"
        End If

    End Sub

    ''' <summary>
    ''' Selecting the whole value on focus lets a new height be typed straight over the old one.
    ''' </summary>
    Private Sub HeightText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles HeightText.Enter
        HeightText.SelectionStart = 0
        HeightText.SelectionLength = Len(HeightText.Text)
    End Sub

#End Region

#Region "KakuchoshiText"


    ''' <summary>
    ''' Selects the whole extension text on focus so that typing replaces it.
    ''' </summary>
    Private Sub KakuchoshiText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles KakuchoshiText.Enter
        KakuchoshiText.SelectionStart = 0
        KakuchoshiText.SelectionLength = Len(KakuchoshiText.Text)
    End Sub

#End Region

#Region "KetaCombo"


    ''' <summary>
    ''' Keys are not blocked on KeyDown here. This handler is what discards typed characters.
    ''' </summary>
    Private Sub KetaCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles KetaCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "KugiriText"


    ''' <summary>
    ''' Selects the whole text on focus so that typing replaces it.
    ''' </summary>
    Private Sub KugiriText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles KugiriText.Enter
        KugiriText.SelectionStart = 0
        KugiriText.SelectionLength = Len(KugiriText.Text)
    End Sub

#End Region

#Region "MonoCompressCombo"


    Private Sub MonoCompressCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles MonoCompressCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub MonoCompressCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles MonoCompressCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "MonoSamplingCombo"


    Private Sub MonoSamplingCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles MonoSamplingCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub MonoSamplingCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles MonoSamplingCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "NameText"


    ''' <summary>
    ''' Selects the whole name text on focus so that typing replaces it.
    ''' </summary>
    Private Sub NameText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles NameText.Enter
        NameText.SelectionStart = 0
        NameText.SelectionLength = Len(NameText.Text)
    End Sub

#End Region

#Region "PathBrowse"


    ''' <summary>
    ''' An empty path from BrowseForFolder is treated as a cancel and changes nothing. A chosen
    ''' folder becomes the current text and is added to the history without a check for an existing
    ''' entry, so choosing the same folder twice lists it twice.
    ''' </summary>
    Private Sub PathBrowse_Click( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles PathBrowse.Click
        Dim Path As String
        ' The window handle is passed as a 32-bit integer, and the Japanese text is the prompt
        ' shown in the folder dialog.
        Path = BrowseForFolder(Me.Handle.ToInt32, "配置画像が存在するフォルダを指定してください")
        If Path <> "" Then
            PathText.Text = Path
            PathText.Items.Add(Path)
        End If
    End Sub
#End Region

#Region "PathDelButton"


    ''' <summary>
    ''' Asks before deleting, then removes only the first history item whose text matches the
    ''' current text exactly. The text box keeps the path, and if nothing matches, nothing is
    ''' removed.
    ''' </summary>
    Private Sub PathDelButton_Click( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles PathDelButton.Click
        Dim ANSWER, i As Integer
        ANSWER = MsgBox("「" & PathText.Text & "」を履歴から削除しますか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "履歴削除の確認")
        ' Only No cancels; any other answer goes on to the delete.
        If ANSWER = MsgBoxResult.No Then Exit Sub
        ' Exit For matters: after RemoveAt the list is shorter and later items shift down, so
        ' going on would skip entries and read past the end. It also keeps duplicates from all
        ' being removed at once.
        For i = 1 To PathText.Items.Count
            If PathText.Items(i - 1).ToString = PathText.Text Then
                PathText.Items.RemoveAt(i - 1)
                Exit For
            End If
        Next
    End Sub
#End Region

#Region "PathText"


    ''' <summary>
    ''' Selects the whole path on focus so that a new path can be typed or pasted over it.
    ''' </summary>
    Private Sub PathText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles PathText.Enter
        PathText.SelectionStart = 0
        PathText.SelectionLength = Len(PathText.Text)
    End Sub


#End Region

#Region "PDFCropCombo"


    Private Sub PDFCropCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles PDFCropCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub PDFCropCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles PDFCropCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "PDFFileNameText"


    ''' <summary>
    ''' Selects the whole PDF file name on focus so that typing replaces it.
    ''' </summary>
    Private Sub PDFFileNameText_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles PDFFileNameText.Enter
        PDFFileNameText.SelectionStart = 0
        PDFFileNameText.SelectionLength = Len(PDFFileNameText.Text)
    End Sub

#End Region

#Region "PDFGokanCombo"


    Private Sub PDFGokanCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles PDFGokanCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub PDFGokanCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles PDFGokanCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "PDFStdCombo"


    Private Sub PDFStdCombo_KeyDown( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyEventArgs _
    ) Handles PDFStdCombo.KeyDown
        eventArgs.Handled = True
    End Sub

    Private Sub PDFStdCombo_KeyPress( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs _
    ) Handles PDFStdCombo.KeyPress
        eventArgs.Handled = True
    End Sub

#End Region

#Region "RotText1"


    ''' <summary>
    ''' Selects the whole rotation value on focus so that typing replaces it.
    ''' </summary>
    Private Sub RotText1_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles RotText1.Enter
        RotText1.SelectionStart = 0
        RotText1.SelectionLength = Len(RotText1.Text)
    End Sub

#End Region

#Region "RotText2"


    ''' <summary>
    ''' Does the same for the second rotation box.
    ''' </summary>
    Private Sub RotText2_Enter( _
        ByVal eventSender As System.Object, _
        ByVal eventArgs As System.EventArgs _
    ) Handles RotText2.Enter
        RotText2.SelectionStart = 0
        RotText2.SelectionLength = Len(RotText2.Text)
    End Sub

#End Region

#End Region

End Class
