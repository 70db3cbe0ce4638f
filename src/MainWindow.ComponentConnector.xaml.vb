Imports System.Windows.Interop
Imports System.IO
Imports System.Windows.Threading
Partial Public Class MainWindow
    Inherits Window
    Implements System.Windows.Markup.IComponentConnector

End Class
