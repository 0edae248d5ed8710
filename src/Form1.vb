''' <summary>
''' Main menu window: each numbered menu command opens another form modally, one command hands a
''' Word document name to ExecWord, and the end command stops the program. Key presses typed into
''' any control on this form pass through Form1_KeyPress first, so NextPrevFocus sees them before
''' the control does.
''' </summary>
Friend Class Form1
    Inherits System.Windows.Forms.Form
	
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Without KeyPreview, only the focused control would get KeyPress and Form1_KeyPress would
		' never run.
		Me.KeyPreview = True
		
	End Sub
	
	Private Sub Form1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		
		' キーが押された時の処理
		Call NextPrevFocus(KeyAscii)
		
		' Whatever KeyAscii holds after NextPrevFocus is written back as the typed character; 0
		' marks the key as handled, so the focused control ignores it.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub MenuCommand1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommand1.Click
		
		' ShowDialog blocks until Form2 closes, leaving this menu inactive meanwhile.
		Form2.ShowDialog()
		
	End Sub
	
	Private Sub MenuCommand2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommand2.Click
		
		Form3.ShowDialog()
		
	End Sub
	
	Private Sub MenuCommand3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommand3.Click
		
		Form4.ShowDialog()
		
	End Sub
	
	Private Sub MenuCommand4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommand4.Click
		
		Form5.ShowDialog()
		
	End Sub
	
	Private Sub MenuCommand5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommand5.Click
		
		Form6.ShowDialog()
		
	End Sub
	
	Private Sub MenuCommand6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommand6.Click
		
		Form7.ShowDialog()
		
	End Sub
	
	Private Sub MenuCommandLogic_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommandLogic.Click
		
		Call ExecWord("KakoLogic.docx")
		
	End Sub
	
	''' <summary>
	''' End stops the program at once, without raising the usual form closing events.
	''' </summary>
	Private Sub MenuCommandEnd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuCommandEnd.Click
		
		End
		
	End Sub
End Class
