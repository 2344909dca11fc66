Partial Class FrmZoombie
    Inherits System.Windows.Forms.Form

End Class
