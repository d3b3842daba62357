Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents RB5fml As System.Windows.Forms.TextBox
    Friend WithEvents RB5notes As System.Windows.Forms.TextBox
    Friend WithEvents RB4notes As System.Windows.Forms.TextBox
    Friend WithEvents RB4name As System.Windows.Forms.TextBox
    Friend WithEvents RB4car As System.Windows.Forms.TextBox
    Friend WithEvents RB4yds As System.Windows.Forms.TextBox
    Friend WithEvents RB5name As System.Windows.Forms.TextBox
    Friend WithEvents RB5car As System.Windows.Forms.TextBox
    Friend WithEvents RB5yds As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents RB1pr As System.Windows.Forms.TextBox
    Friend WithEvents RB1pryds As System.Windows.Forms.TextBox
    Friend WithEvents RB2pr As System.Windows.Forms.TextBox
    Friend WithEvents RB2pryds As System.Windows.Forms.TextBox
    Friend WithEvents RB3pr As System.Windows.Forms.TextBox
    Friend WithEvents RB3pryds As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents RB1kr As System.Windows.Forms.TextBox
    Friend WithEvents RB1kryds As System.Windows.Forms.TextBox
    Friend WithEvents RB2kr As System.Windows.Forms.TextBox
    Friend WithEvents RB2kryds As System.Windows.Forms.TextBox
    Friend WithEvents RB3kr As System.Windows.Forms.TextBox
    Friend WithEvents RB3kryds As System.Windows.Forms.TextBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents RB1rec As System.Windows.Forms.TextBox
    Friend WithEvents RB1ryds As System.Windows.Forms.TextBox
    Friend WithEvents RB2rec As System.Windows.Forms.TextBox
    Friend WithEvents RB2ryds As System.Windows.Forms.TextBox
    Friend WithEvents RB3rec As System.Windows.Forms.TextBox
    Friend WithEvents RB3ryds As System.Windows.Forms.TextBox
    Friend WithEvents RB3style As System.Windows.Forms.ComboBox
    Friend WithEvents RB2style As System.Windows.Forms.ComboBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents RB1style As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents RB1fml As System.Windows.Forms.TextBox
    Friend WithEvents RB2fml As System.Windows.Forms.TextBox
    Friend WithEvents RB3fml As System.Windows.Forms.TextBox
    Friend WithEvents QB4mob As System.Windows.Forms.CheckBox
    Friend WithEvents QB3mob As System.Windows.Forms.CheckBox
    Friend WithEvents QB3car As System.Windows.Forms.TextBox
End Class
