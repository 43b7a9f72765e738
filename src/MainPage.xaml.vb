' Makes the selected tab's content visible when the left mouse button is pressed on a tab item or
' on the tab control, with both handlers calling one shared method.
Imports System.Windows
Imports System.Windows.Controls

Partial Public Class MainPage
    Inherits UserControl

    Public Sub New()
        ' Required to initialize variables
        InitializeComponent()

        For Each item As Telerik.Windows.Controls.RadTabItem In tabControl1.Items
            ' Passing True lets this handler run even after the tab item has already marked the
            ' mouse-down event as handled.
            item.AddHandler(UIElement.MouseLeftButtonDownEvent, New System.Windows.Input.MouseButtonEventHandler(AddressOf Item_MouseLeftButtonDown), True)
        Next
    End Sub

    Public Sub Item_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs)
        VisualizeContent()
    End Sub

    Private Sub tabControl1_MouseLeftButtonDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs)
        VisualizeContent()
    End Sub

    Private Sub VisualizeContent()
        ' Reads whichever tab is selected when the click arrives.
        Dim selectedTabItem As Telerik.Windows.Controls.RadTabItem = TryCast(tabControl1.SelectedItem, Telerik.Windows.Controls.RadTabItem)
        Dim selectedContent As FrameworkElement = TryCast(selectedTabItem.Content, FrameworkElement)
        selectedContent.Visibility = Visibility.Visible
    End Sub
End Class
