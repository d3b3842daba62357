Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents WR5pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR4kr As System.Windows.Forms.TextBox
    Friend WithEvents WR4kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR5kr As System.Windows.Forms.TextBox
    Friend WithEvents WR5kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR4rec As System.Windows.Forms.TextBox
    Friend WithEvents WR4yds As System.Windows.Forms.TextBox
    Friend WithEvents WR5rec As System.Windows.Forms.TextBox
    Friend WithEvents WR5yds As System.Windows.Forms.TextBox
    Friend WithEvents WR5style As System.Windows.Forms.ComboBox
    Friend WithEvents WR4style As System.Windows.Forms.ComboBox
    Friend WithEvents WR4fml As System.Windows.Forms.TextBox
    Friend WithEvents WR5fml As System.Windows.Forms.TextBox
    Friend WithEvents WR5notes As System.Windows.Forms.TextBox
    Friend WithEvents WR4notes As System.Windows.Forms.TextBox
    Friend WithEvents WR4name As System.Windows.Forms.TextBox
    Friend WithEvents WR4car As System.Windows.Forms.TextBox
    Friend WithEvents WR4caryds As System.Windows.Forms.TextBox
    Friend WithEvents WR5name As System.Windows.Forms.TextBox
    Friend WithEvents WR5car As System.Windows.Forms.TextBox
    Friend WithEvents WR5caryds As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents WR1pr As System.Windows.Forms.TextBox
    Friend WithEvents WR1pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR2pr As System.Windows.Forms.TextBox
    Friend WithEvents WR2pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR3pr As System.Windows.Forms.TextBox
    Friend WithEvents WR3pryds As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents WR1kr As System.Windows.Forms.TextBox
    Friend WithEvents WR1kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR2kr As System.Windows.Forms.TextBox
    Friend WithEvents WR2kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR3kr As System.Windows.Forms.TextBox
    Friend WithEvents WR3kryds As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents WR1rec As System.Windows.Forms.TextBox
    Friend WithEvents WR1yds As System.Windows.Forms.TextBox

End Class
