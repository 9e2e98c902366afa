Partial Class P1Preview
    Inherits System.Windows.Forms.Form

End Class
