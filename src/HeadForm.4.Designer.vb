Partial Class HeadForm
    Inherits System.Windows.Forms.Form

End Class
