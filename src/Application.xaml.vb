Imports System.Windows

Partial Public Class Application
    ''' <summary>
    ''' Builds a plain window at startup and hosts a MainPage inside it.
    ''' </summary>
    Private Sub Application_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
        Dim window As New Window()
        window.Content = New MainPage()
        ' Content is set before Show, so the page appears on first display.
        window.Show()
    End Sub
End Class
