Partial Class Tables
    Inherits System.Windows.Forms.Form

    Public WithEvents _Answer_2 As Label
    Public WithEvents _Answer_1 As Label
    Public WithEvents _Answer_0 As Label
    Public WithEvents Question As Label
    Public WithEvents Title As Label
    Public WithEvents ShapeContainer3 As PowerPacks.ShapeContainer
    Public WithEvents ShapeContainer2 As PowerPacks.ShapeContainer
End Class
