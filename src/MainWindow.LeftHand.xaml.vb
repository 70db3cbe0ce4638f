Partial Public Class MainWindow
    Inherits System.Windows.Window

#Region "Left Hand"
#Region "Fingers"

#Region "Finger 1"
#End Region

#Region "Finger 2"
#End Region

#Region "Finger 3"
#End Region

#End Region

#End Region

End Class
