''' <summary>
''' The startup window comes from StartupUri in Application.xaml, not from here.
''' </summary>
Class Application
	' 应用程序级事件(例如 Startup、Exit 和 DispatcherUnhandledException)
	' 可以在此文件中进行处理。
End Class
