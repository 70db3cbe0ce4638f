Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Shapes
Imports System.Windows.Media.Animation
Partial Public Class MainWindow
    Inherits Window

End Class
