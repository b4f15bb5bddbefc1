''' <summary>
''' Reads two text files from the program folder and checks fixed four-character fields: 1920 then
''' 1080 in one, zero leading the other.
''' </summary>
Public Class MainWindowDataTests
	<Fact>
	Public Sub ProgramFolderHoldsDesktopSizeAndInset()
		Dim programFolder As String = AppDomain.CurrentDomain.BaseDirectory
		Dim desktop As String = File.ReadAllText(Path.Combine(programFolder, "lib", "sys", "wkar.dll"))
		Dim inset As String = File.ReadAllText(Path.Combine(programFolder, "liveport", "dsktplsn.size.dll"))
		' Mid counts from one.
		Assert.Equal(1920.0, CDbl(Mid(desktop, 1, 4)))
		Assert.Equal(1080.0, CDbl(Mid(desktop, 5, 4)))
		Assert.Equal(0.0, CDbl(Mid(inset, 1, 4)))
	End Sub
End Class
