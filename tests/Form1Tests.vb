''' <summary>
''' Runs the built MC75Disable.exe under mono as a child process in a chosen working folder, then
''' checks its exit code and standard output.
''' </summary>
Public Class Form1Tests
	Private Shared ReadOnly Built As String = AppDomain.CurrentDomain.BaseDirectory

	' Starts the built program under mono in the given folder; it must end by itself with exit code 0.
	Private Shared Function Run(ByVal folder As String) As String
		Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Built, "MC75Disable.exe") & """")
		info.WorkingDirectory = folder
		info.UseShellExecute = False
		info.RedirectStandardOutput = True
		Using program As Process = Process.Start(info)
			' Reading starts before the wait so the child cannot block on a full output pipe.
			Dim output = program.StandardOutput.ReadToEndAsync()
			' After 30 seconds the process is killed, so the assertion below fails instead of
			' hanging.
			If Not program.WaitForExit(30000) Then program.Kill()
			Assert.True(program.HasExited AndAlso program.ExitCode = 0, "the program did not end by itself with exit code 0")
			Return output.Result
		End Using
	End Function

	<Fact>
	Public Sub SwitchesTheRadioOffAndEnds()
		Assert.Contains("radiocontrol c0", Run(Path.Combine(Built, "..", "..", "..", "..", "stubs")))
	End Sub

	<Fact>
	Public Sub EndsWhenTheRadioToolCannotBeStarted()
		Assert.Equal("", Run(Path.GetTempPath()))
	End Sub
End Class
