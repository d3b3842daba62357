Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents K5lgatt As System.Windows.Forms.TextBox
    Friend WithEvents K5midmade As System.Windows.Forms.TextBox
    Friend WithEvents K5midatt As System.Windows.Forms.TextBox
    Friend WithEvents K5notes As System.Windows.Forms.TextBox
    Friend WithEvents K5tb As System.Windows.Forms.TextBox
    Friend WithEvents K5name As System.Windows.Forms.TextBox
    Friend WithEvents K5shmade As System.Windows.Forms.TextBox
    Friend WithEvents K5shatt As System.Windows.Forms.TextBox
    Friend WithEvents K5lg As System.Windows.Forms.TextBox
    Friend WithEvents K5p As System.Windows.Forms.TextBox
    Friend WithEvents K5pyds As System.Windows.Forms.TextBox
    Friend WithEvents K4lgmade As System.Windows.Forms.TextBox
    Friend WithEvents K4lgatt As System.Windows.Forms.TextBox
    Friend WithEvents K4midmade As System.Windows.Forms.TextBox
    Friend WithEvents K4midatt As System.Windows.Forms.TextBox
    Friend WithEvents K4notes As System.Windows.Forms.TextBox
    Friend WithEvents K4tb As System.Windows.Forms.TextBox
    Friend WithEvents K4name As System.Windows.Forms.TextBox
    Friend WithEvents K4shmade As System.Windows.Forms.TextBox
    Friend WithEvents K4shatt As System.Windows.Forms.TextBox
    Friend WithEvents K4lg As System.Windows.Forms.TextBox
    Friend WithEvents K4p As System.Windows.Forms.TextBox
    Friend WithEvents K4pyds As System.Windows.Forms.TextBox
    Friend WithEvents K3lgmade As System.Windows.Forms.TextBox
    Friend WithEvents K3lgatt As System.Windows.Forms.TextBox
    Friend WithEvents K3midmade As System.Windows.Forms.TextBox
    Friend WithEvents K3midatt As System.Windows.Forms.TextBox
    Friend WithEvents K3notes As System.Windows.Forms.TextBox
    Friend WithEvents K3tb As System.Windows.Forms.TextBox
    Friend WithEvents K3name As System.Windows.Forms.TextBox
    Friend WithEvents K3shmade As System.Windows.Forms.TextBox
    Friend WithEvents K3shatt As System.Windows.Forms.TextBox
    Friend WithEvents K3lg As System.Windows.Forms.TextBox
    Friend WithEvents K3p As System.Windows.Forms.TextBox
    Friend WithEvents K3pyds As System.Windows.Forms.TextBox
    Friend WithEvents K2lgmade As System.Windows.Forms.TextBox
    Friend WithEvents K2lgatt As System.Windows.Forms.TextBox
End Class
