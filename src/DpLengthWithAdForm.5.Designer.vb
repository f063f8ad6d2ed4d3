Partial Class DpLengthWithAdForm
    Inherits System.Windows.Forms.Form

End Class
