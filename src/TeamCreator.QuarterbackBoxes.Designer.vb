Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    Friend WithEvents QB3caryds As TextBox
    Friend WithEvents QB4car As TextBox
    Friend WithEvents QB4caryds As TextBox
    Friend WithEvents QB4notes As TextBox
    Friend WithEvents QB3notes As TextBox
    Friend WithEvents QB3name As TextBox
    Friend WithEvents QB3comp As TextBox
    Friend WithEvents QB3att As TextBox
    Friend WithEvents QB3td As TextBox
    Friend WithEvents QB3int As TextBox
    Friend WithEvents QB4name As TextBox
    Friend WithEvents QB4comp As TextBox
    Friend WithEvents QB4att As TextBox
    Friend WithEvents QB4td As TextBox
    Friend WithEvents QB4int As TextBox
    Friend WithEvents QB2mob As CheckBox
    Friend WithEvents QB1mob As CheckBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents QB1car As TextBox
    Friend WithEvents QB1caryds As TextBox
    Friend WithEvents QB2car As TextBox
    Friend WithEvents QB2caryds As TextBox
    Friend WithEvents DB4pr As TextBox
    Friend WithEvents DB4pryds As TextBox
    Friend WithEvents DB4kr As TextBox
    Friend WithEvents DB4kryds As TextBox
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents DB1pr As TextBox
    Friend WithEvents DB1pryds As TextBox
    Friend WithEvents DB2pr As TextBox
    Friend WithEvents DB2pryds As TextBox
    Friend WithEvents DB3pr As TextBox
    Friend WithEvents DB3pryds As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents DB1kr As TextBox
    Friend WithEvents DB1kryds As TextBox
    Friend WithEvents DB2kr As TextBox
End Class
