''' <summary>The start (Sub Main's forms), the trial path and the main window's input rules.</summary>
Public Class StartTests
    ''' <summary>
    ''' Builds the forms the way Sub Main would, through the My.MyProject.Forms default instances,
    ''' and checks that each control array's indexer returns the same object as its numbered field.
    ''' </summary>
    <Fact>
    Public Sub StartMakesItsFormsAsSubMainDoes()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       ' The default instance is not part of the Using block, so it is disposed
                       ' explicitly at the end of the test.
                       Dim main As MainForm = Global.インデザイン自動配置.My.MyProject.Forms.MainForm
                       main.Show()
                       Assert.NotNull(main.Icon)
                       ' Each indexed control must be the very field instance (Assert.Same), so
                       ' handlers wired to the array reach the designer's control.
                       Assert.Same(main._NameOption_1, main.NameOption(1))
                       Assert.Same(main._TypesOption_0, main.TypesOption(0))
                       Assert.Same(main._DaishiOption_1, main.DaishiOption(1))
                       Assert.Same(main._Label7_3, main.Label7(3))
                       Assert.Same(main._Label14_9, main.Label14(9))
                       Assert.Same(main._Label15_4, main.Label15(4))
                       Dim registration As RegForm = Global.インデザイン自動配置.My.MyProject.Forms.RegForm
                       Assert.NotNull(registration.Icon)
                       ' The registration form's code label must equal the value saved under
                       ' "Reg1" in section COMMON of the "autoindddeployment" settings that
                       ' GetSetting reads.
                       Assert.Equal(GetSetting("autoindddeployment", "COMMON", "Reg1"), registration.CodeLabel.Text)
                       main.Dispose()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TrialButtonOpensTheMainWindowEnabled()
        Ui.Run(Sub()
                   ' Ui.Open is expected to pass through the registration form first, which is why
                   ' RegistrationShown must be true once the main window is open.
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       Assert.True(dialogs.RegistrationShown)
                       Assert.True(main.Visible)
                       Assert.True(main.Enabled)
                       ' A fresh main window starts with the drive root as its path and shows the
                       ' version text "V1.67".
                       Assert.Equal("c:\", main.PathText.Text)
                       Assert.Equal("V1.67", main.VerLabel.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub NumberFieldsPutBackOneOrZeroOnBadInput()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       ' Empty, non-numeric, zero and negative entries put the page and size
                       ' fields back to "1", while the bleed field falls back to "0", so "-2mm"
                       ' becomes "0".
                       main.FromText.Text = ""
                       Assert.Equal("1", main.FromText.Text)
                       main.ToText.Text = "abc"
                       Assert.Equal("1", main.ToText.Text)
                       main.WidthText.Text = "0"
                       Assert.Equal("1", main.WidthText.Text)
                       main.HeightText.Text = "-3"
                       Assert.Equal("1", main.HeightText.Text)
                       main.BleedText.Text = "-2mm"
                       Assert.Equal("0", main.BleedText.Text)
                       ' A valid number is left as typed, so the reset only applies to bad input.
                       main.ToText.Text = "12"
                       Assert.Equal("12", main.ToText.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SheetSizeAndCheckBoxesEnableTheirFields()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       Assert.False(main.WidthText.Enabled)
                       ' Only the custom sheet choice ("カスタム") frees the width and height fields,
                       ' and a fixed size such as "B5横" locks them again.
                       main.DaishiCombo.Text = "カスタム"
                       Assert.True(main.WidthText.Enabled And main.HeightText.Enabled)
                       main.DaishiCombo.Text = "B5横"
                       Assert.False(main.WidthText.Enabled Or main.HeightText.Enabled)

                       main.DupCheck.CheckState = CheckState.Checked
                       Assert.True(main.DupX.Enabled And main.DupY.Enabled)
                       main.DupCheck.CheckState = CheckState.Unchecked
                       Assert.False(main.DupX.Enabled Or main.DupY.Enabled)

                       main.TrimCheck.CheckState = CheckState.Checked
                       Assert.True(main.TLText.Enabled And main.TRText.Enabled And main.TUText.Enabled And main.TDText.Enabled)
                       main.TrimCheck.CheckState = CheckState.Unchecked
                       Assert.False(main.TLText.Enabled Or main.TDText.Enabled)

                       ' The trim-mark controls depend on two checks in a chain: UseTomboCheck
                       ' works only while GoPDFCheck is on, and turning GoPDFCheck off disables
                       ' the trim-mark boxes even though UseTomboCheck stays checked.
                       Assert.False(main.PDFStdCombo.Enabled Or main.UseTomboCheck.Enabled)
                       main.GoPDFCheck.CheckState = CheckState.Checked
                       Assert.True(main.PDFStdCombo.Enabled And main.MonoDPIText.Enabled And main.UseTomboCheck.Enabled)
                       Assert.False(main.TomboCheck1.Enabled Or main.TomboCombo2.Enabled)
                       main.UseTomboCheck.CheckState = CheckState.Checked
                       Assert.True(main.TomboCheck1.Enabled And main.TomboCheck3.Enabled And main.TomboCombo2.Enabled)
                       main.GoPDFCheck.CheckState = CheckState.Unchecked
                       Assert.False(main.PDFStdCombo.Enabled Or main.UseTomboCheck.Enabled Or main.TomboCheck1.Enabled)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub ShowBarDrawsTheBarAndPercentage()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs(), main As MainForm = Ui.Open()
                       ' The bar is 19 cells wide, so half of 19 is 9.5 and the test expects 10
                       ' filled cells and 9 empty ones, with the label reading "50% P12".
                       main.ShowBar(0.5, 12)
                       Assert.Equal(New String("■"c, 10) & New String("□"c, 9), main.BarLabel.Text)
                       Assert.Equal("50% P12", main.BarLabel2.Text)
                       ' A fraction of 0 gives all 19 empty cells and "0% P3".
                       main.ShowBar(0, 3)
                       Assert.Equal(New String("□"c, 19), main.BarLabel.Text)
                       Assert.Equal("0% P3", main.BarLabel2.Text)
                   End Using
               End Sub)
    End Sub
End Class
