' Stand-in for Telerik's RadTabControl and RadTabItem: WPF's TabControl and TabItem do the work.
Imports System.Windows.Controls
Imports System.Windows.Markup

<Assembly: XmlnsDefinition("http://schemas.telerik.com/2008/xaml/presentation", "Telerik.Windows.Controls")>

Public Class RadTabControl
    Inherits TabControl
End Class

Public Class RadTabItem
    Inherits TabItem
End Class
