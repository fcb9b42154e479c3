Partial Public Class StudioTransfert
    Inherits System.Windows.Forms.Form

End Class
