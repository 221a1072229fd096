''' <summary>参照, 削除 and the settings and folder history kept between runs.</summary>
Public Class FolderTests
    <Fact>
    Public Sub BrowsePutsTheChosenFolderIntoTheBoxAndHistory()
        ' Dialogs answers the folder chooser by setting its SelectedPath to Folder and pressing
        ' its accept button, so the click fills the box and adds the one history entry.
        Dim folder As String = Ui.NewFolder()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       dialogs.Folder = folder
                       main.PathBrowse.PerformClick()
                       Assert.Equal(folder, main.PathText.Text)
                       Assert.Equal({folder}, main.PathText.Items.Cast(Of String)())

                       ' With Folder set to Nothing the chooser is cancelled, so the box keeps the
                       ' earlier folder and the history stays at one entry.
                       dialogs.Folder = Nothing
                       main.PathBrowse.PerformClick()
                       Assert.Equal(folder, main.PathText.Text)
                       Assert.Equal(1, main.PathText.Items.Count)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingKeepsEveryFieldAndTheHistoryForTheNextStart()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       ' The first window is not in a Using block because it is closed explicitly,
                       ' and its closing must keep the fields before the second window opens.
                       Dim main As MainForm = Ui.Open()
                       main.PathText.Items.AddRange({"/data/a", "/data/b"})
                       main.PathText.Text = "/data/b"
                       main.NameText.Text = "scan"
                       main.TextLineArtCheck.CheckState = CheckState.Unchecked
                       main.MonoSamplingCombo.Text = "標準ダウンサンプリング"
                       main.NameOption(1).Checked = True
                       main.Close()

                       ' Run cleared the settings and the folder history file before the body, so
                       ' these values can only come from what the first window kept when it
                       ' closed.
                       Using again As MainForm = Ui.Open()
                           Assert.Equal({"/data/a", "/data/b"}, again.PathText.Items.Cast(Of String)())
                           Assert.Equal("/data/b", again.PathText.Text)
                           Assert.Equal("scan", again.NameText.Text)
                           Assert.Equal(CheckState.Unchecked, again.TextLineArtCheck.CheckState)
                           Assert.Equal("標準ダウンサンプリング", again.MonoSamplingCombo.Text)
                           Assert.True(again.NameOption(1).Checked)
                       End Using
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheShownFolderFromTheHistoryAfterYes()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       main.PathText.Items.AddRange({"/data/a", "/data/b"})
                       main.PathText.Text = "/data/a"
                       ' A No answer leaves both entries, and the message quotes the folder shown
                       ' in the box.
                       dialogs.Answers.Enqueue(MsgBoxResult.No)
                       main.PathDelButton.PerformClick()
                       Assert.Equal({"「/data/a」を履歴から削除しますか？"}, dialogs.Messages)
                       Assert.Equal(2, main.PathText.Items.Count)

                       ' Yes removes only the shown entry, /data/a.
                       dialogs.Answers.Enqueue(MsgBoxResult.Yes)
                       main.PathDelButton.PerformClick()
                       Assert.Equal({"/data/b"}, main.PathText.Items.Cast(Of String)())
                   End Using
               End Sub)
    End Sub
End Class
