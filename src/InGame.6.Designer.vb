Partial Class InGame
    Inherits System.Windows.Forms.Form

End Class
