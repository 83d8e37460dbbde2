Partial Class D4156
    Inherits System.Windows.Forms.Form

End Class
