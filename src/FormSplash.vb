' Splash window that closes itself after three seconds, on any key press, or on a click of its
' image. Each of these paths sets retVal to True before closing, while loading resets it to False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class FormSplash
	Private Sub FormSplash_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		retVal = True
		Me.Close()
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	Public retVal As Boolean
	Private Sub FormSplash_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		retVal = False
		' Interval is in milliseconds, so the first tick, which closes the form, comes 3000 ms
		' after load.
		Timer1.Interval = 3000
		Timer1.Enabled = True
	End Sub

	Private Sub Frame1_Click()
		retVal = True
		Me.Close()
	End Sub
	
	Private Sub Image1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image1.Click
		retVal = True
		Me.Close()
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		retVal = True
		Me.Close()
	End Sub
	
End Class
