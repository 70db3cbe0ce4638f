Imports System.IO
Imports System.Windows.Markup

Partial Public Class MainWindow
    Inherits System.Windows.Window

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to these fields.
    ''' Assigning another shape to a field moves its handlers to that shape, and renaming a field
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Path_5, Path_6, Path_7, Path_8, Path_9, Path_10, Path_11, Path_12, Path_13, Path_14 As System.Windows.Shapes.Path
    Friend WithEvents Path_15, Path_16, Path_17, Path_18, Path_19, Path_20, Path_21, Path_22, Path_23, Path_24 As System.Windows.Shapes.Path
    Friend WithEvents Path_25, Path_26, Path_27, Path_28 As System.Windows.Shapes.Path
    Friend WithEvents Path_29, Path_30, Path_31, Path_32, Path_33 As System.Windows.Shapes.Path
    Friend WithEvents Path_35, Path_36 As System.Windows.Shapes.Path
    Friend WithEvents Path_37, Path_38, Path_39, Path_40, Path_41, Path_42, Path_43, Path_44 As System.Windows.Shapes.Path
    Friend WithEvents Path_46, Path_47, Path_48, Path_49, Path_50, Path_51, Path_52, Path_53, Path_54, Path_55 As System.Windows.Shapes.Path
    Friend WithEvents Path_56, Path_57, Path_58, Path_59, Path_60 As System.Windows.Shapes.Path
    Friend WithEvents Path_62, Path_63, Path_64, Path_65, Path_66, Path_67, Path_68 As System.Windows.Shapes.Path
    Friend WithEvents Path_70, Path_71, Path_72, Path_73, Path_74, Path_75, Path_76, Path_77, Path_78, Path_79 As System.Windows.Shapes.Path
    Friend WithEvents InstrBullet1, InstrBullet2 As System.Windows.Shapes.Path
End Class
