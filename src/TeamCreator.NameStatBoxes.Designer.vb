Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents Teamname As System.Windows.Forms.TextBox
    Friend WithEvents Teamabb As System.Windows.Forms.TextBox
    Friend WithEvents QB1name As System.Windows.Forms.TextBox
    Friend WithEvents QB1comp As System.Windows.Forms.TextBox
    Friend WithEvents QB1att As System.Windows.Forms.TextBox
    Friend WithEvents QB1td As System.Windows.Forms.TextBox
    Friend WithEvents QB1int As System.Windows.Forms.TextBox
    Friend WithEvents QB2int As System.Windows.Forms.TextBox
    Friend WithEvents QB2td As System.Windows.Forms.TextBox
    Friend WithEvents QB2att As System.Windows.Forms.TextBox
    Friend WithEvents QB2comp As System.Windows.Forms.TextBox
    Friend WithEvents QB2name As System.Windows.Forms.TextBox
    Friend WithEvents RB2yds As System.Windows.Forms.TextBox
    Friend WithEvents RB2car As System.Windows.Forms.TextBox
    Friend WithEvents RB2name As System.Windows.Forms.TextBox
    Friend WithEvents RB1yds As System.Windows.Forms.TextBox
    Friend WithEvents RB1car As System.Windows.Forms.TextBox
    Friend WithEvents RB1name As System.Windows.Forms.TextBox
    Friend WithEvents RB3yds As System.Windows.Forms.TextBox
    Friend WithEvents RB3car As System.Windows.Forms.TextBox
    Friend WithEvents RB3name As System.Windows.Forms.TextBox
    Friend WithEvents K1shatt As System.Windows.Forms.TextBox
    Friend WithEvents K1shmade As System.Windows.Forms.TextBox
    Friend WithEvents K1name As System.Windows.Forms.TextBox
    Friend WithEvents K1lg As System.Windows.Forms.TextBox
    Friend WithEvents K1pyds As System.Windows.Forms.TextBox
    Friend WithEvents K1p As System.Windows.Forms.TextBox
    Friend WithEvents KR2name As System.Windows.Forms.TextBox
    Friend WithEvents KR1name As System.Windows.Forms.TextBox
    Friend WithEvents Coachname As System.Windows.Forms.TextBox
    Friend WithEvents DL2TKL As System.Windows.Forms.TextBox
    Friend WithEvents DL2name As System.Windows.Forms.TextBox
    Friend WithEvents DL1tkl As System.Windows.Forms.TextBox
    Friend WithEvents DL1name As System.Windows.Forms.TextBox
    Friend WithEvents LB4tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB4name As System.Windows.Forms.TextBox
End Class
