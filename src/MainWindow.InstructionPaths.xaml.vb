' Declares Path shape fields on the partial MainWindow class as Friend WithEvents members, so
' methods elsewhere in the class can handle their events with Handles clauses.
Imports System.IO
Imports System.Windows.Markup

Partial Public Class MainWindow
    Inherits System.Windows.Window

    ''' <summary>
    ''' Each WithEvents field is Nothing until assigned, and assigning a new Path moves any Handles
    ''' subscriptions onto that object.
    ''' </summary>
    Friend WithEvents Path_5 As System.Windows.Shapes.Path
    Friend WithEvents Path_15 As System.Windows.Shapes.Path
    Friend WithEvents Path_25 As System.Windows.Shapes.Path
    Friend WithEvents Path_29 As System.Windows.Shapes.Path
    Friend WithEvents Path_35 As System.Windows.Shapes.Path
    Friend WithEvents Path_37 As System.Windows.Shapes.Path
    Friend WithEvents Path_46 As System.Windows.Shapes.Path
    Friend WithEvents Path_56 As System.Windows.Shapes.Path
    Friend WithEvents Path_62 As System.Windows.Shapes.Path
    Friend WithEvents Path_70 As System.Windows.Shapes.Path
    Friend WithEvents InstrBullet1 As System.Windows.Shapes.Path
End Class
