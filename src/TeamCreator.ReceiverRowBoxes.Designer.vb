Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents WR7pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR8pr As System.Windows.Forms.TextBox
    Friend WithEvents WR8pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR7kr As System.Windows.Forms.TextBox
    Friend WithEvents WR7kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR8kr As System.Windows.Forms.TextBox
    Friend WithEvents WR8kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR7rec As System.Windows.Forms.TextBox
    Friend WithEvents WR7yds As System.Windows.Forms.TextBox
    Friend WithEvents WR8rec As System.Windows.Forms.TextBox
    Friend WithEvents WR8yds As System.Windows.Forms.TextBox
    Friend WithEvents WR8style As System.Windows.Forms.ComboBox
    Friend WithEvents WR7style As System.Windows.Forms.ComboBox
    Friend WithEvents WR7fml As System.Windows.Forms.TextBox
    Friend WithEvents WR8fml As System.Windows.Forms.TextBox
    Friend WithEvents WR8notes As System.Windows.Forms.TextBox
    Friend WithEvents WR7notes As System.Windows.Forms.TextBox
    Friend WithEvents WR7name As System.Windows.Forms.TextBox
    Friend WithEvents WR7car As System.Windows.Forms.TextBox
    Friend WithEvents WR7caryds As System.Windows.Forms.TextBox
    Friend WithEvents WR8name As System.Windows.Forms.TextBox
    Friend WithEvents WR8car As System.Windows.Forms.TextBox
    Friend WithEvents WR8caryds As System.Windows.Forms.TextBox
    Friend WithEvents WR6pr As System.Windows.Forms.TextBox
    Friend WithEvents WR6pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR6kr As System.Windows.Forms.TextBox
    Friend WithEvents WR6kryds As System.Windows.Forms.TextBox
    Friend WithEvents WR6rec As System.Windows.Forms.TextBox
    Friend WithEvents WR6yds As System.Windows.Forms.TextBox
    Friend WithEvents WR6style As System.Windows.Forms.ComboBox
    Friend WithEvents WR6fml As System.Windows.Forms.TextBox
    Friend WithEvents WR6notes As System.Windows.Forms.TextBox
    Friend WithEvents WR6name As System.Windows.Forms.TextBox
    Friend WithEvents WR6car As System.Windows.Forms.TextBox
    Friend WithEvents WR6caryds As System.Windows.Forms.TextBox
    Friend WithEvents WR4pr As System.Windows.Forms.TextBox
    Friend WithEvents WR4pryds As System.Windows.Forms.TextBox
    Friend WithEvents WR5pr As System.Windows.Forms.TextBox
End Class
