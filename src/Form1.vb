Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	' Main entry point. Creates an instance of Form1 to be run.
	<System.STAThread()> _
	Public Shared Sub Main()
		' The constructor waits for the external command to exit before the form is shown.
		System.Windows.Forms.Application.Run(New Form1)
	End Sub
	
	Public Sub New()
		MyBase.New()
		
		' Required for Windows Form Designer support.
		InitializeComponent()
		
		Try
			' Add any initialization after the InitializeComponent() call.
			Shell("c:\radiocontrol c0", AppWinStyle.Hide, True)
			' Note that Blocking must be set to true, else control
			' will return immediately, form will unload, and function
			' will not execute.
		Catch ex As Exception
			' do nothing, end program.
		End Try
		Timer1.Enabled = True
	End Sub
	
	''' <summary>
	''' Fires about 200 ms after Application.Run starts; closing the main form ends the program.
	''' </summary>
	Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
		Me.Close()
	End Sub
	
End Class
