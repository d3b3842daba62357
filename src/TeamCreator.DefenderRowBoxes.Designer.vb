Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents DB2kryds As System.Windows.Forms.TextBox
    Friend WithEvents DB3kr As System.Windows.Forms.TextBox
    Friend WithEvents DB3kryds As System.Windows.Forms.TextBox
    Friend WithEvents LB6notes As System.Windows.Forms.TextBox
    Friend WithEvents LB6sk As System.Windows.Forms.TextBox
    Friend WithEvents LB6int As System.Windows.Forms.TextBox
    Friend WithEvents LB6tfl As System.Windows.Forms.TextBox
    Friend WithEvents LB6name As System.Windows.Forms.TextBox
    Friend WithEvents LB6tkl As System.Windows.Forms.TextBox
    Friend WithEvents LB5notes As System.Windows.Forms.TextBox
    Friend WithEvents LB5sk As System.Windows.Forms.TextBox
    Friend WithEvents LB5int As System.Windows.Forms.TextBox
    Friend WithEvents LB5tfl As System.Windows.Forms.TextBox
    Friend WithEvents LB5name As System.Windows.Forms.TextBox
    Friend WithEvents LB5tkl As System.Windows.Forms.TextBox
    Friend WithEvents DL6notes As System.Windows.Forms.TextBox
    Friend WithEvents DL5notes As System.Windows.Forms.TextBox
    Friend WithEvents DL5sk As System.Windows.Forms.TextBox
    Friend WithEvents DL6sk As System.Windows.Forms.TextBox
    Friend WithEvents DL5int As System.Windows.Forms.TextBox
    Friend WithEvents DL6int As System.Windows.Forms.TextBox
    Friend WithEvents DL5tfl As System.Windows.Forms.TextBox
    Friend WithEvents DL6tfl As System.Windows.Forms.TextBox
    Friend WithEvents DL5name As System.Windows.Forms.TextBox
    Friend WithEvents DL5tkl As System.Windows.Forms.TextBox
    Friend WithEvents DL6name As System.Windows.Forms.TextBox
    Friend WithEvents DL6tkl As System.Windows.Forms.TextBox
    Friend WithEvents DB6pr As System.Windows.Forms.TextBox
    Friend WithEvents DB6pryds As System.Windows.Forms.TextBox
    Friend WithEvents DB6kr As System.Windows.Forms.TextBox
    Friend WithEvents DB6kryds As System.Windows.Forms.TextBox
    Friend WithEvents DB5pr As System.Windows.Forms.TextBox
    Friend WithEvents DB5pryds As System.Windows.Forms.TextBox
    Friend WithEvents DB5kr As System.Windows.Forms.TextBox
    Friend WithEvents DB5kryds As System.Windows.Forms.TextBox
    Friend WithEvents DB6notes As System.Windows.Forms.TextBox
End Class
