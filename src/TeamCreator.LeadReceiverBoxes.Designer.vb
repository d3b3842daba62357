Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents WR2rec As System.Windows.Forms.TextBox
    Friend WithEvents WR2yds As System.Windows.Forms.TextBox
    Friend WithEvents WR3rec As System.Windows.Forms.TextBox
    Friend WithEvents WR3yds As System.Windows.Forms.TextBox
    Friend WithEvents WR3style As System.Windows.Forms.ComboBox
    Friend WithEvents WR2style As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents WR1style As System.Windows.Forms.ComboBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents WR1fml As System.Windows.Forms.TextBox
    Friend WithEvents WR2fml As System.Windows.Forms.TextBox
    Friend WithEvents WR3fml As System.Windows.Forms.TextBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents WR3notes As System.Windows.Forms.TextBox
    Friend WithEvents WR2notes As System.Windows.Forms.TextBox
    Friend WithEvents WR1notes As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents WR1name As System.Windows.Forms.TextBox
    Friend WithEvents WR1car As System.Windows.Forms.TextBox
    Friend WithEvents WR1caryds As System.Windows.Forms.TextBox
    Friend WithEvents WR2name As System.Windows.Forms.TextBox
    Friend WithEvents WR2car As System.Windows.Forms.TextBox
    Friend WithEvents WR2caryds As System.Windows.Forms.TextBox
    Friend WithEvents WR3name As System.Windows.Forms.TextBox
    Friend WithEvents WR3car As System.Windows.Forms.TextBox
    Friend WithEvents WR3caryds As System.Windows.Forms.TextBox
    Friend WithEvents RB4pr As System.Windows.Forms.TextBox
    Friend WithEvents RB4pryds As System.Windows.Forms.TextBox
    Friend WithEvents RB5pr As System.Windows.Forms.TextBox
    Friend WithEvents RB5pryds As System.Windows.Forms.TextBox
    Friend WithEvents RB4kr As System.Windows.Forms.TextBox
    Friend WithEvents RB4kryds As System.Windows.Forms.TextBox
    Friend WithEvents RB5kr As System.Windows.Forms.TextBox
    Friend WithEvents RB5kryds As System.Windows.Forms.TextBox
    Friend WithEvents RB4rec As System.Windows.Forms.TextBox
    Friend WithEvents RB4ryds As System.Windows.Forms.TextBox
    Friend WithEvents RB5rec As System.Windows.Forms.TextBox
    Friend WithEvents RB5ryds As System.Windows.Forms.TextBox
    Friend WithEvents RB5style As System.Windows.Forms.ComboBox
    Friend WithEvents RB4style As System.Windows.Forms.ComboBox
    Friend WithEvents RB4fml As System.Windows.Forms.TextBox
End Class
