' Positions the window on load using four-character numbers read as text from files under the
' application folder.
Imports System.IO
Public Class MainWindow
	Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
		Me.Top = (CDbl(Mid(File.ReadAllText(System.AppDomain.CurrentDomain.BaseDirectory & "\lib\sys\wkar.dll"), 5, 4)) / 2) - (Me.Height / 2) '取存储桌面尺寸的5-8位(桌面高度)/2-窗体高/2
		' For example, if wkar.dll starts with 1920, dsktplsn.size.dll starts with 0300 and the
		' window is 400 wide, Left is 1920 - 400 - 300 = 1220.
		Me.Left = CDbl(Mid(File.ReadAllText(System.AppDomain.CurrentDomain.BaseDirectory & "\lib\sys\wkar.dll"), 1, 4)) - Me.Width - CDbl(Mid(File.ReadAllText(System.AppDomain.CurrentDomain.BaseDirectory & "\liveport\dsktplsn.size.dll"), 1, 4))

	End Sub

	Private Sub Button_Click(sender As Object, e As RoutedEventArgs)
	End Sub
End Class
