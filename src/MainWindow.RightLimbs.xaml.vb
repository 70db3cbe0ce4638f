Imports System.Windows

Partial Public Class MainWindow
    Inherits System.Windows.Window

#Region "Right Leg"
#End Region

#Region "Right arm"
#End Region

End Class
