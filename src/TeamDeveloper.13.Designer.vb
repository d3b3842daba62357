Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

End Class
