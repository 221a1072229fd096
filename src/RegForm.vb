Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility


Partial Friend Class RegForm
	Inherits System.Windows.Forms.Form
	
	
	
	Public Function ReverseStr(ByRef s As String) As String
		Dim r As String
		Dim cntr As Short
		r = ""
		
		If s = "" Then
			ReverseStr = ""
		Else
			' The string is built from the last character to the first, so "abc" gives "cba"; cntr
			' is Short, which limits s to 32767 characters.
			For cntr = Len(s) To 1 Step -1
				r = r & Mid(s, cntr, 1)
			Next 
			ReverseStr = r
		End If
		
	End Function
	
	Private Sub RegForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Centers the form on the primary screen; BoundsSpecified.Location makes the zero width
		' and height arguments be ignored.
		Me.SetBounds(CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2), CInt((System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2), 0, 0, Windows.Forms.BoundsSpecified.Location)
		
		
		
		' The stored Reg1 value, or "0" when none exists, is shown here and read back through Val
		' by RegButton_Click.
		CodeLabel.Text = CStr(GetSetting(AppName, "COMMON", "Reg1", "0"))
        TestMode = False
	End Sub

    Private Sub RegForm_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        ' A user close outside test mode ends the whole application; TestButton sets TestMode
        ' before calling Close, so its close passes through.
        If UnloadMode = System.Windows.Forms.CloseReason.UserClosing And Not TestMode Then
            End
        End If
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub RegButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RegButton.Click
        Dim r1 As Object
        Dim r2 As Integer
        r1 = Val(CodeLabel.Text)
        r2 = Val(Trim(RegText.Text))
        ' Val returns 0 for empty or non-numeric text, so that input is ignored without a message.
        If r2 = 0 Then
            Exit Sub
        ElseIf r2 = 4852153 Then
            SaveSetting(AppName, "COMMON", "Reg2", Trim(RegText.Text))
            MsgBox("共通鍵にて解除されました。", MsgBoxStyle.Information, "解除")
            CopyDLL()
            TestMode = False
            Me.Close()
            Exit Sub
        End If
        ' A failed check ends the program outright; on success the DLL is copied before Reg2 is
        ' saved.
        If Ninsho(CInt(r1), CInt(r2)) = True Then
            MsgBox("ご登録ありがとうございました。", MsgBoxStyle.Information, "感謝")
            Call CopyDLL()
            SaveSetting(AppName, "COMMON", "Reg2", Trim(RegText.Text))
            TestMode = False
        Else
            MsgBox("認証番号が間違っています。確認して下さい。", MsgBoxStyle.Exclamation, "エラー")
            End
        End If
        Me.Close()
    End Sub
	
	
	
	
	Public Sub CopyDLL()
		
		' When the source file is missing, only a message box appears, and the caller still treats
		' registration as done.
		If FileExist((CDir & ProtectName1)) Then
			FileCopy(CDir & ProtectName1, GetSysDir & ProtectName2)
		Else
			MsgBox("CopyDLL!" & CDir)
		End If
		
		
	End Sub
	
	Private Sub RegText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RegText.TextChanged
		' Makes RegButton the default button so that pressing Enter submits the typed code.
		VB6.SetDefault(RegButton, True)
	End Sub
	
	Private Sub TestButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestButton.Click
		TestMode = True
		Me.Close()
	End Sub
End Class
