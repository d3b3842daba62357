Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Teamname As System.Windows.Forms.TextBox
    Friend WithEvents Teamabb As System.Windows.Forms.TextBox
    Friend WithEvents QB1name As System.Windows.Forms.TextBox
    Friend WithEvents QB2name As System.Windows.Forms.TextBox
    Friend WithEvents RB2car As System.Windows.Forms.TextBox
    Friend WithEvents RB2name As System.Windows.Forms.TextBox
    Friend WithEvents RB1car As System.Windows.Forms.TextBox
    Friend WithEvents RB1name As System.Windows.Forms.TextBox
    Friend WithEvents RB3car As System.Windows.Forms.TextBox
    Friend WithEvents RB3name As System.Windows.Forms.TextBox
    Friend WithEvents K1name As System.Windows.Forms.TextBox
    Friend WithEvents K1lg As System.Windows.Forms.TextBox
    Friend WithEvents KR2name As System.Windows.Forms.TextBox
    Friend WithEvents KR1name As System.Windows.Forms.TextBox
    Friend WithEvents Coachname As System.Windows.Forms.TextBox
    Friend WithEvents DL2TKL As System.Windows.Forms.TextBox
    Friend WithEvents DL2name As System.Windows.Forms.TextBox
    Friend WithEvents DL1tkl As System.Windows.Forms.TextBox
    Friend WithEvents DL1name As System.Windows.Forms.TextBox
    Friend WithEvents LB4tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB4name As System.Windows.Forms.TextBox
    Friend WithEvents LB3tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB3name As System.Windows.Forms.TextBox
    Friend WithEvents LB2tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB2name As System.Windows.Forms.TextBox
    Friend WithEvents LB1tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB1name As System.Windows.Forms.TextBox
    Friend WithEvents DB4tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB4name As System.Windows.Forms.TextBox
    Friend WithEvents DB3tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB3name As System.Windows.Forms.TextBox
    Friend WithEvents DB2tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB2name As System.Windows.Forms.TextBox
    Friend WithEvents DB1tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB1name As System.Windows.Forms.TextBox
    Friend WithEvents teamcolors As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
