Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents DB5notes As System.Windows.Forms.TextBox
    Friend WithEvents DB6sk As System.Windows.Forms.TextBox
    Friend WithEvents DB5sk As System.Windows.Forms.TextBox
    Friend WithEvents DB6int As System.Windows.Forms.TextBox
    Friend WithEvents DB5int As System.Windows.Forms.TextBox
    Friend WithEvents DB6tfl As System.Windows.Forms.TextBox
    Friend WithEvents DB5tfl As System.Windows.Forms.TextBox
    Friend WithEvents DB6tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB6name As System.Windows.Forms.TextBox
    Friend WithEvents DB5tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB5name As System.Windows.Forms.TextBox
    Friend WithEvents KR4notes As System.Windows.Forms.TextBox
    Friend WithEvents KR3notes As System.Windows.Forms.TextBox
    Friend WithEvents KR2notes As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents KR1notes As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents KR3name As System.Windows.Forms.TextBox
    Friend WithEvents KR4name As System.Windows.Forms.TextBox
    Friend WithEvents KR4pr As System.Windows.Forms.TextBox
    Friend WithEvents KR4pryds As System.Windows.Forms.TextBox
    Friend WithEvents KR4kr As System.Windows.Forms.TextBox
    Friend WithEvents KR4kryds As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KR1pr As System.Windows.Forms.TextBox
    Friend WithEvents KR1pryds As System.Windows.Forms.TextBox
    Friend WithEvents KR2pr As System.Windows.Forms.TextBox
    Friend WithEvents KR2pryds As System.Windows.Forms.TextBox
    Friend WithEvents KR3pr As System.Windows.Forms.TextBox
    Friend WithEvents KR3pryds As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents KR1kr As System.Windows.Forms.TextBox
    Friend WithEvents KR1kryds As System.Windows.Forms.TextBox
    Friend WithEvents KR2kr As System.Windows.Forms.TextBox
    Friend WithEvents KR2kryds As System.Windows.Forms.TextBox
    Friend WithEvents KR3kr As System.Windows.Forms.TextBox
    Friend WithEvents KR3kryds As System.Windows.Forms.TextBox
    Friend WithEvents K5lgmade As System.Windows.Forms.TextBox
End Class
