Partial Class HeadForm
    Inherits Form

End Class
