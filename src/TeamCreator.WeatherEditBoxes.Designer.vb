Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents LB4tfl As System.Windows.Forms.TextBox
    Friend WithEvents DL1tfl As System.Windows.Forms.TextBox
    Friend WithEvents DL2tfl As System.Windows.Forms.TextBox
    Friend WithEvents LB1tfl As System.Windows.Forms.TextBox
    Friend WithEvents DB1tfl As System.Windows.Forms.TextBox
    Friend WithEvents DB4tfl As System.Windows.Forms.TextBox
    Friend WithEvents DB2tfl As System.Windows.Forms.TextBox
    Friend WithEvents DB3tfl As System.Windows.Forms.TextBox
    Friend WithEvents DL3name As System.Windows.Forms.TextBox
    Friend WithEvents DL3tkl As System.Windows.Forms.TextBox
    Friend WithEvents DL4name As System.Windows.Forms.TextBox
    Friend WithEvents DL4tkl As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents FEBTedit As System.Windows.Forms.TextBox
    Friend WithEvents JANTedit As System.Windows.Forms.TextBox
    Friend WithEvents DECTedit As System.Windows.Forms.TextBox
    Friend WithEvents NOVTedit As System.Windows.Forms.TextBox
    Friend WithEvents OCTTedit As System.Windows.Forms.TextBox
    Friend WithEvents SEPTedit As System.Windows.Forms.TextBox
    Friend WithEvents AUGTedit As System.Windows.Forms.TextBox
    Friend WithEvents JULTedit As System.Windows.Forms.TextBox
    Friend WithEvents JUNTedit As System.Windows.Forms.TextBox
    Friend WithEvents MAYTedit As System.Windows.Forms.TextBox
    Friend WithEvents APRTedit As System.Windows.Forms.TextBox
    Friend WithEvents MARTedit As System.Windows.Forms.TextBox
    Friend WithEvents JANRedit As System.Windows.Forms.TextBox
    Friend WithEvents DECRedit As System.Windows.Forms.TextBox
    Friend WithEvents NOVRedit As System.Windows.Forms.TextBox
    Friend WithEvents OCTRedit As System.Windows.Forms.TextBox
    Friend WithEvents SEPRedit As System.Windows.Forms.TextBox
    Friend WithEvents AUGRedit As System.Windows.Forms.TextBox
    Friend WithEvents JULRedit As System.Windows.Forms.TextBox
    Friend WithEvents JUNRedit As System.Windows.Forms.TextBox
    Friend WithEvents MAYRedit As System.Windows.Forms.TextBox
    Friend WithEvents APRRedit As System.Windows.Forms.TextBox
    Friend WithEvents MARRedit As System.Windows.Forms.TextBox
End Class
