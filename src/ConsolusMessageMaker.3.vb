Partial Public Class ConsolusMessageMaker
    Inherits System.Windows.Forms.Form

End Class
