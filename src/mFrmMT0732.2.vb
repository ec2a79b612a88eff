Partial Public Class mFrmMT0732
    Inherits System.Windows.Forms.Form

End Class
