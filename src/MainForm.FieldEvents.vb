Option Strict Off
Option Explicit On
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Keeps the form's entry fields consistent while the user edits them. Each Enter handler
	''' selects the field's whole text, so typing replaces the old value. The unit box ignores
	''' keyboard input, the width is never left zero or negative, and toggling the crop mark box
	''' calls SetTomboCheck so that the dependent controls follow it.
	''' </summary>
	Private Sub TRText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TRText.Enter
		TRText.SelectionStart = 0
		TRText.SelectionLength = Len(TRText.Text)
	End Sub
	Private Sub TUText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TUText.Enter
		TUText.SelectionStart = 0
		TUText.SelectionLength = Len(TUText.Text)
	End Sub
	
	Private Sub UnitCombo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UnitCombo.Enter
		UnitCombo.SelectionStart = 0
		UnitCombo.SelectionLength = Len(UnitCombo.Text)
	End Sub
	''' <summary>
	''' Both this handler and the KeyPress handler mark keys as handled, which keeps typed text out
	''' of the box. The unit is therefore one of the listed values that StartButton_Click matches
	''' against.
	''' </summary>
	Private Sub UnitCombo_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles UnitCombo.KeyDown
		eventArgs.Handled = True
	End Sub
	Private Sub UnitCombo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles UnitCombo.KeyPress
		eventArgs.Handled = True
	End Sub
	
	Private Sub UseTomboCheck_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles UseTomboCheck.CheckStateChanged
		' This runs on every state change, so the crop mark controls are enabled only while the
		' box is checked.
		SetTomboCheck()
	End Sub
	
	Private Sub WidthText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WidthText.TextChanged
		' Val reads a leading number, so "150mm" stays, while "", "abc", "0" and "-5" become "1".
		' The assignment fires this handler again, and "1" then passes.
		If Val(WidthText.Text) <= 0 Then
			WidthText.Text = "1"
		End If
	End Sub
	
	Private Sub WidthText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles WidthText.Enter
		WidthText.SelectionStart = 0
		WidthText.SelectionLength = Len(WidthText.Text)
	End Sub
	
	Private Sub X1Text_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles X1Text.Enter
		X1Text.SelectionStart = 0
		X1Text.SelectionLength = Len(X1Text.Text)
	End Sub
	
	Private Sub XText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles XText.Enter
		XText.SelectionStart = 0
		XText.SelectionLength = Len(XText.Text)
	End Sub
	
	Private Sub Y1Text_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Y1Text.Enter
		Y1Text.SelectionStart = 0
		Y1Text.SelectionLength = Len(Y1Text.Text)
	End Sub
	
	Private Sub YText_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YText.Enter
		YText.SelectionStart = 0
		YText.SelectionLength = Len(YText.Text)
	End Sub
End Class
