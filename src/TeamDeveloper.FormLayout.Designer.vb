Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.QB1name = New System.Windows.Forms.TextBox()
        Me.QB1comp = New System.Windows.Forms.TextBox()
        Me.QB1att = New System.Windows.Forms.TextBox()
        Me.QB1td = New System.Windows.Forms.TextBox()
        Me.QB1int = New System.Windows.Forms.TextBox()
        Me.QB2int = New System.Windows.Forms.TextBox()
        Me.QB2td = New System.Windows.Forms.TextBox()
        Me.QB2att = New System.Windows.Forms.TextBox()
        Me.QB2comp = New System.Windows.Forms.TextBox()
        Me.QB2name = New System.Windows.Forms.TextBox()
        Me.RB2yds = New System.Windows.Forms.TextBox()
        Me.RB2car = New System.Windows.Forms.TextBox()
        Me.RB2name = New System.Windows.Forms.TextBox()
        Me.RB1yds = New System.Windows.Forms.TextBox()
        Me.RB1car = New System.Windows.Forms.TextBox()
        Me.RB1name = New System.Windows.Forms.TextBox()
        Me.RB3yds = New System.Windows.Forms.TextBox()
        Me.RB3car = New System.Windows.Forms.TextBox()
        Me.RB3name = New System.Windows.Forms.TextBox()
        Me.K1shatt = New System.Windows.Forms.TextBox()
        Me.K1shmade = New System.Windows.Forms.TextBox()
        Me.K1name = New System.Windows.Forms.TextBox()
        Me.K1lg = New System.Windows.Forms.TextBox()
        Me.K1pyds = New System.Windows.Forms.TextBox()
        Me.K1p = New System.Windows.Forms.TextBox()
        Me.KR2name = New System.Windows.Forms.TextBox()
        Me.KR1name = New System.Windows.Forms.TextBox()
        Me.DL2TKL = New System.Windows.Forms.TextBox()
        Me.DL2name = New System.Windows.Forms.TextBox()
        Me.DL1tkl = New System.Windows.Forms.TextBox()
        Me.DL1name = New System.Windows.Forms.TextBox()
        Me.LB4tkl = New System.Windows.Forms.TextBox()
        Me.LB4name = New System.Windows.Forms.TextBox()
        Me.LB3tkl = New System.Windows.Forms.TextBox()
        Me.LB3name = New System.Windows.Forms.TextBox()
        Me.LB2tkl = New System.Windows.Forms.TextBox()
        Me.LB2name = New System.Windows.Forms.TextBox()
        Me.LB1tkl = New System.Windows.Forms.TextBox()
        Me.LB1name = New System.Windows.Forms.TextBox()
        Me.DB4tkl = New System.Windows.Forms.TextBox()
        Me.DB4name = New System.Windows.Forms.TextBox()
        Me.DB3tkl = New System.Windows.Forms.TextBox()
        Me.DB3name = New System.Windows.Forms.TextBox()
        Me.DB2tkl = New System.Windows.Forms.TextBox()
        Me.DB2name = New System.Windows.Forms.TextBox()
        Me.DB1tkl = New System.Windows.Forms.TextBox()
        Me.DB1name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.teamtitle = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TempLabel = New System.Windows.Forms.Label()
        Me.WR8PRrating = New System.Windows.Forms.Label()
        Me.WR7PRrating = New System.Windows.Forms.Label()
        Me.WR6PRrating = New System.Windows.Forms.Label()
        Me.WR5PRrating = New System.Windows.Forms.Label()
        Me.WR4PRrating = New System.Windows.Forms.Label()
        Me.WR3PRrating = New System.Windows.Forms.Label()
        Me.WR2PRrating = New System.Windows.Forms.Label()
        Me.WR1PRrating = New System.Windows.Forms.Label()
        Me.RB5PRrating = New System.Windows.Forms.Label()
        Me.RB4PRrating = New System.Windows.Forms.Label()
        Me.RB3PRrating = New System.Windows.Forms.Label()
        Me.RB2PRrating = New System.Windows.Forms.Label()
        Me.RB1PRrating = New System.Windows.Forms.Label()
        Me.WR8KRrating = New System.Windows.Forms.Label()
        Me.WR7KRrating = New System.Windows.Forms.Label()
        Me.WR6KRrating = New System.Windows.Forms.Label()
        Me.WR5KRrating = New System.Windows.Forms.Label()
        Me.WR4KRrating = New System.Windows.Forms.Label()
        Me.WR3KRrating = New System.Windows.Forms.Label()
        Me.WR2KRrating = New System.Windows.Forms.Label()
        Me.WR1KRrating = New System.Windows.Forms.Label()
        Me.RB5KRrating = New System.Windows.Forms.Label()
        Me.RB4KRrating = New System.Windows.Forms.Label()
        Me.RB3KRrating = New System.Windows.Forms.Label()
        Me.RB2KRrating = New System.Windows.Forms.Label()
        Me.RB1KRrating = New System.Windows.Forms.Label()
        Me.WR8recrating = New System.Windows.Forms.Label()
        Me.WR7recrating = New System.Windows.Forms.Label()
        Me.WR6recrating = New System.Windows.Forms.Label()
        Me.WR5recrating = New System.Windows.Forms.Label()
        Me.WR4recrating = New System.Windows.Forms.Label()
        Me.WR3recrating = New System.Windows.Forms.Label()
        Me.WR2recrating = New System.Windows.Forms.Label()
        Me.WR1recrating = New System.Windows.Forms.Label()
        Me.RB5recrating = New System.Windows.Forms.Label()
        Me.RB4recrating = New System.Windows.Forms.Label()
        Me.RB3recrating = New System.Windows.Forms.Label()
        Me.RB2recrating = New System.Windows.Forms.Label()
        Me.RB1recrating = New System.Windows.Forms.Label()
        Me.WR8runrating = New System.Windows.Forms.Label()
        Me.WR7runrating = New System.Windows.Forms.Label()
        Me.WR6runrating = New System.Windows.Forms.Label()
        Me.WR5runrating = New System.Windows.Forms.Label()
        Me.WR4runrating = New System.Windows.Forms.Label()
        Me.WR3runrating = New System.Windows.Forms.Label()
        Me.WR2runrating = New System.Windows.Forms.Label()
        Me.WR1runrating = New System.Windows.Forms.Label()
        Me.RB5runrating = New System.Windows.Forms.Label()
        Me.RB4runrating = New System.Windows.Forms.Label()
        Me.RB3runrating = New System.Windows.Forms.Label()
        Me.RB2runrating = New System.Windows.Forms.Label()
        Me.RB1runrating = New System.Windows.Forms.Label()
        Me.QB4runrating = New System.Windows.Forms.Label()
        Me.QB4aud = New System.Windows.Forms.Label()
        Me.QB4passrating = New System.Windows.Forms.Label()
        Me.QB3runrating = New System.Windows.Forms.Label()
        Me.QB3aud = New System.Windows.Forms.Label()
        Me.QB3passrating = New System.Windows.Forms.Label()
        Me.QB2runrating = New System.Windows.Forms.Label()
        Me.QB2aud = New System.Windows.Forms.Label()
        Me.QB2passrating = New System.Windows.Forms.Label()
        Me.QB1runrating = New System.Windows.Forms.Label()
        Me.QB1aud = New System.Windows.Forms.Label()
        Me.QB1passrating = New System.Windows.Forms.Label()
        Me.WR7exp = New System.Windows.Forms.TextBox()
        Me.WR8exp = New System.Windows.Forms.TextBox()
        Me.WR6exp = New System.Windows.Forms.TextBox()
        Me.WR4exp = New System.Windows.Forms.TextBox()
        Me.WR5exp = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.WR1exp = New System.Windows.Forms.TextBox()
        Me.WR2exp = New System.Windows.Forms.TextBox()
        Me.WR3exp = New System.Windows.Forms.TextBox()
        Me.RB4exp = New System.Windows.Forms.TextBox()
        Me.RB5exp = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.RB1exp = New System.Windows.Forms.TextBox()
        Me.RB2exp = New System.Windows.Forms.TextBox()
        Me.RB3exp = New System.Windows.Forms.TextBox()
        Me.QB4exp = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.QB1exp = New System.Windows.Forms.TextBox()
        Me.QB2exp = New System.Windows.Forms.TextBox()
        Me.QB3exp = New System.Windows.Forms.TextBox()
        Me.WR7pr = New System.Windows.Forms.TextBox()
        Me.WR7pryds = New System.Windows.Forms.TextBox()
        Me.WR8pr = New System.Windows.Forms.TextBox()
        Me.WR8pryds = New System.Windows.Forms.TextBox()
        Me.WR7kr = New System.Windows.Forms.TextBox()
        Me.WR7kryds = New System.Windows.Forms.TextBox()
        Me.WR8kr = New System.Windows.Forms.TextBox()
        Me.WR8kryds = New System.Windows.Forms.TextBox()
        Me.WR7rec = New System.Windows.Forms.TextBox()
        Me.WR7yds = New System.Windows.Forms.TextBox()
        Me.WR8rec = New System.Windows.Forms.TextBox()
        Me.WR8yds = New System.Windows.Forms.TextBox()
        Me.WR8style = New System.Windows.Forms.ComboBox()
        Me.WR7style = New System.Windows.Forms.ComboBox()
        Me.WR7fml = New System.Windows.Forms.TextBox()
        Me.WR8fml = New System.Windows.Forms.TextBox()
        Me.WR8notes = New System.Windows.Forms.TextBox()
        Me.WR7notes = New System.Windows.Forms.TextBox()
        Me.WR7name = New System.Windows.Forms.TextBox()
        Me.WR7car = New System.Windows.Forms.TextBox()
        Me.WR7caryds = New System.Windows.Forms.TextBox()
        Me.WR8name = New System.Windows.Forms.TextBox()
        Me.WR8car = New System.Windows.Forms.TextBox()
        Me.WR8caryds = New System.Windows.Forms.TextBox()
        Me.WR6pr = New System.Windows.Forms.TextBox()
        Me.WR6pryds = New System.Windows.Forms.TextBox()
        Me.WR6kr = New System.Windows.Forms.TextBox()
        Me.WR6kryds = New System.Windows.Forms.TextBox()
        Me.WR6rec = New System.Windows.Forms.TextBox()
        Me.WR6yds = New System.Windows.Forms.TextBox()
        Me.WR6style = New System.Windows.Forms.ComboBox()
        Me.WR6fml = New System.Windows.Forms.TextBox()
        Me.WR6notes = New System.Windows.Forms.TextBox()
        Me.WR6name = New System.Windows.Forms.TextBox()
        Me.WR6car = New System.Windows.Forms.TextBox()
        Me.WR6caryds = New System.Windows.Forms.TextBox()
        Me.WR4pr = New System.Windows.Forms.TextBox()
        Me.WR4pryds = New System.Windows.Forms.TextBox()
        Me.WR5pr = New System.Windows.Forms.TextBox()
        Me.WR5pryds = New System.Windows.Forms.TextBox()
        Me.WR4kr = New System.Windows.Forms.TextBox()
        Me.WR4kryds = New System.Windows.Forms.TextBox()
        Me.WR5kr = New System.Windows.Forms.TextBox()
        Me.WR5kryds = New System.Windows.Forms.TextBox()
        Me.WR4rec = New System.Windows.Forms.TextBox()
        Me.WR4yds = New System.Windows.Forms.TextBox()
        Me.WR5rec = New System.Windows.Forms.TextBox()
        Me.WR5yds = New System.Windows.Forms.TextBox()
        Me.WR5style = New System.Windows.Forms.ComboBox()
        Me.WR4style = New System.Windows.Forms.ComboBox()
        Me.WR4fml = New System.Windows.Forms.TextBox()
        Me.WR5fml = New System.Windows.Forms.TextBox()
        Me.WR5notes = New System.Windows.Forms.TextBox()
        Me.WR4notes = New System.Windows.Forms.TextBox()
        Me.WR4name = New System.Windows.Forms.TextBox()
        Me.WR4car = New System.Windows.Forms.TextBox()
        Me.WR4caryds = New System.Windows.Forms.TextBox()
        Me.WR5name = New System.Windows.Forms.TextBox()
        Me.WR5car = New System.Windows.Forms.TextBox()
        Me.WR5caryds = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.WR1pr = New System.Windows.Forms.TextBox()
        Me.WR1pryds = New System.Windows.Forms.TextBox()
        Me.WR2pr = New System.Windows.Forms.TextBox()
        Me.WR2pryds = New System.Windows.Forms.TextBox()
        Me.WR3pr = New System.Windows.Forms.TextBox()
        Me.WR3pryds = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.WR1kr = New System.Windows.Forms.TextBox()
        Me.WR1kryds = New System.Windows.Forms.TextBox()
        Me.WR2kr = New System.Windows.Forms.TextBox()
        Me.WR2kryds = New System.Windows.Forms.TextBox()
        Me.WR3kr = New System.Windows.Forms.TextBox()
        Me.WR3kryds = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.WR1rec = New System.Windows.Forms.TextBox()
        Me.WR1yds = New System.Windows.Forms.TextBox()
        Me.WR2rec = New System.Windows.Forms.TextBox()
        Me.WR2yds = New System.Windows.Forms.TextBox()
        Me.WR3rec = New System.Windows.Forms.TextBox()
        Me.WR3yds = New System.Windows.Forms.TextBox()
        Me.WR3style = New System.Windows.Forms.ComboBox()
        Me.WR2style = New System.Windows.Forms.ComboBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.WR1style = New System.Windows.Forms.ComboBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.WR1fml = New System.Windows.Forms.TextBox()
        Me.WR2fml = New System.Windows.Forms.TextBox()
        Me.WR3fml = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.WR3notes = New System.Windows.Forms.TextBox()
        Me.WR2notes = New System.Windows.Forms.TextBox()
        Me.WR1notes = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.WR1name = New System.Windows.Forms.TextBox()
        Me.WR1car = New System.Windows.Forms.TextBox()
        Me.WR1caryds = New System.Windows.Forms.TextBox()
        Me.WR2name = New System.Windows.Forms.TextBox()
        Me.WR2car = New System.Windows.Forms.TextBox()
        Me.WR2caryds = New System.Windows.Forms.TextBox()
        Me.WR3name = New System.Windows.Forms.TextBox()
        Me.WR3car = New System.Windows.Forms.TextBox()
        Me.WR3caryds = New System.Windows.Forms.TextBox()
        Me.RB4pr = New System.Windows.Forms.TextBox()
        Me.RB4pryds = New System.Windows.Forms.TextBox()
        Me.RB5pr = New System.Windows.Forms.TextBox()
        Me.RB5pryds = New System.Windows.Forms.TextBox()
        Me.RB4kr = New System.Windows.Forms.TextBox()
        Me.RB4kryds = New System.Windows.Forms.TextBox()
        Me.RB5kr = New System.Windows.Forms.TextBox()
        Me.RB5kryds = New System.Windows.Forms.TextBox()
        Me.RB4rec = New System.Windows.Forms.TextBox()
        Me.RB4ryds = New System.Windows.Forms.TextBox()
        Me.RB5rec = New System.Windows.Forms.TextBox()
        Me.RB5ryds = New System.Windows.Forms.TextBox()
        Me.RB5style = New System.Windows.Forms.ComboBox()
        Me.RB4style = New System.Windows.Forms.ComboBox()
        Me.RB4fml = New System.Windows.Forms.TextBox()
        Me.RB5fml = New System.Windows.Forms.TextBox()
        Me.RB5notes = New System.Windows.Forms.TextBox()
        Me.RB4notes = New System.Windows.Forms.TextBox()
        Me.RB4name = New System.Windows.Forms.TextBox()
        Me.RB4car = New System.Windows.Forms.TextBox()
        Me.RB4yds = New System.Windows.Forms.TextBox()
        Me.RB5name = New System.Windows.Forms.TextBox()
        Me.RB5car = New System.Windows.Forms.TextBox()
        Me.RB5yds = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.RB1pr = New System.Windows.Forms.TextBox()
        Me.RB1pryds = New System.Windows.Forms.TextBox()
        Me.RB2pr = New System.Windows.Forms.TextBox()
        Me.RB2pryds = New System.Windows.Forms.TextBox()
        Me.RB3pr = New System.Windows.Forms.TextBox()
        Me.RB3pryds = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.RB1kr = New System.Windows.Forms.TextBox()
        Me.RB1kryds = New System.Windows.Forms.TextBox()
        Me.RB2kr = New System.Windows.Forms.TextBox()
        Me.RB2kryds = New System.Windows.Forms.TextBox()
        Me.RB3kr = New System.Windows.Forms.TextBox()
        Me.RB3kryds = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.RB1rec = New System.Windows.Forms.TextBox()
        Me.RB1ryds = New System.Windows.Forms.TextBox()
        Me.RB2rec = New System.Windows.Forms.TextBox()
        Me.RB2ryds = New System.Windows.Forms.TextBox()
        Me.RB3rec = New System.Windows.Forms.TextBox()
        Me.RB3ryds = New System.Windows.Forms.TextBox()
        Me.RB3style = New System.Windows.Forms.ComboBox()
        Me.RB2style = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.RB1style = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.RB1fml = New System.Windows.Forms.TextBox()
        Me.RB2fml = New System.Windows.Forms.TextBox()
        Me.RB3fml = New System.Windows.Forms.TextBox()
        Me.QB4mob = New System.Windows.Forms.CheckBox()
        Me.QB3mob = New System.Windows.Forms.CheckBox()
        Me.QB3car = New System.Windows.Forms.TextBox()
        Me.QB3caryds = New System.Windows.Forms.TextBox()
        Me.QB4car = New System.Windows.Forms.TextBox()
        Me.QB4caryds = New System.Windows.Forms.TextBox()
        Me.QB4notes = New System.Windows.Forms.TextBox()
        Me.QB3notes = New System.Windows.Forms.TextBox()
        Me.QB3name = New System.Windows.Forms.TextBox()
        Me.QB3comp = New System.Windows.Forms.TextBox()
        Me.QB3att = New System.Windows.Forms.TextBox()
        Me.QB3td = New System.Windows.Forms.TextBox()
        Me.QB3int = New System.Windows.Forms.TextBox()
        Me.QB4name = New System.Windows.Forms.TextBox()
        Me.QB4comp = New System.Windows.Forms.TextBox()
        Me.QB4att = New System.Windows.Forms.TextBox()
        Me.QB4td = New System.Windows.Forms.TextBox()
        Me.QB4int = New System.Windows.Forms.TextBox()
        Me.QB2mob = New System.Windows.Forms.CheckBox()
        Me.QB1mob = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.QB1car = New System.Windows.Forms.TextBox()
        Me.QB1caryds = New System.Windows.Forms.TextBox()
        Me.QB2car = New System.Windows.Forms.TextBox()
        Me.QB2caryds = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.RB3notes = New System.Windows.Forms.TextBox()
        Me.RB2notes = New System.Windows.Forms.TextBox()
        Me.RB1notes = New System.Windows.Forms.TextBox()
        Me.QB2notes = New System.Windows.Forms.TextBox()
        Me.QB1notes = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.OL8PBback = New System.Windows.Forms.Label()
        Me.OL7PBback = New System.Windows.Forms.Label()
        Me.OL6PBback = New System.Windows.Forms.Label()
        Me.OL5PBback = New System.Windows.Forms.Label()
        Me.OL4PBback = New System.Windows.Forms.Label()
        Me.OL3PBback = New System.Windows.Forms.Label()
        Me.OL2PBback = New System.Windows.Forms.Label()
        Me.OL1PBback = New System.Windows.Forms.Label()
        Me.OL8RBback = New System.Windows.Forms.Label()
        Me.OL7RBback = New System.Windows.Forms.Label()
        Me.OL6RBback = New System.Windows.Forms.Label()
        Me.OL5RBback = New System.Windows.Forms.Label()
        Me.OL4RBback = New System.Windows.Forms.Label()
        Me.OL3RBback = New System.Windows.Forms.Label()
        Me.OL2RBback = New System.Windows.Forms.Label()
        Me.OL1RBback = New System.Windows.Forms.Label()
        Me.OL7passminus = New System.Windows.Forms.TextBox()
        Me.OL8passminus = New System.Windows.Forms.TextBox()
        Me.OL6passminus = New System.Windows.Forms.TextBox()
        Me.OL4passminus = New System.Windows.Forms.TextBox()
        Me.OL5passminus = New System.Windows.Forms.TextBox()
        Me.OL1passminus = New System.Windows.Forms.TextBox()
        Me.OL2passminus = New System.Windows.Forms.TextBox()
        Me.OL3passminus = New System.Windows.Forms.TextBox()
        Me.OL7runminus = New System.Windows.Forms.TextBox()
        Me.OL8runminus = New System.Windows.Forms.TextBox()
        Me.OL6runminus = New System.Windows.Forms.TextBox()
        Me.OL4runminus = New System.Windows.Forms.TextBox()
        Me.OL5runminus = New System.Windows.Forms.TextBox()
        Me.OL1runminus = New System.Windows.Forms.TextBox()
        Me.OL2runminus = New System.Windows.Forms.TextBox()
        Me.OL3runminus = New System.Windows.Forms.TextBox()
        Me.OL7passplus = New System.Windows.Forms.TextBox()
        Me.OL8passplus = New System.Windows.Forms.TextBox()
        Me.OL6passplus = New System.Windows.Forms.TextBox()
        Me.OL4passplus = New System.Windows.Forms.TextBox()
        Me.OL5passplus = New System.Windows.Forms.TextBox()
        Me.OL1passplus = New System.Windows.Forms.TextBox()
        Me.OL2passplus = New System.Windows.Forms.TextBox()
        Me.OL3passplus = New System.Windows.Forms.TextBox()
        Me.OL7runplus = New System.Windows.Forms.TextBox()
        Me.OL8runplus = New System.Windows.Forms.TextBox()
        Me.OL6runplus = New System.Windows.Forms.TextBox()
        Me.OL4runplus = New System.Windows.Forms.TextBox()
        Me.OL5runplus = New System.Windows.Forms.TextBox()
        Me.OL1runplus = New System.Windows.Forms.TextBox()
        Me.OL2runplus = New System.Windows.Forms.TextBox()
        Me.OL3runplus = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OL7exp = New System.Windows.Forms.TextBox()
        Me.OL8exp = New System.Windows.Forms.TextBox()
        Me.OL6exp = New System.Windows.Forms.TextBox()
        Me.OL4exp = New System.Windows.Forms.TextBox()
        Me.OL5exp = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.OL1exp = New System.Windows.Forms.TextBox()
        Me.OL2exp = New System.Windows.Forms.TextBox()
        Me.OL3exp = New System.Windows.Forms.TextBox()
        Me.OL8notes = New System.Windows.Forms.TextBox()
        Me.OL7notes = New System.Windows.Forms.TextBox()
        Me.OL6notes = New System.Windows.Forms.TextBox()
        Me.OL5notes = New System.Windows.Forms.TextBox()
        Me.OL4notes = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.OL3notes = New System.Windows.Forms.TextBox()
        Me.OL2notes = New System.Windows.Forms.TextBox()
        Me.OL1notes = New System.Windows.Forms.TextBox()
        Me.OL8pass = New System.Windows.Forms.ComboBox()
        Me.OL7pass = New System.Windows.Forms.ComboBox()
        Me.OL6pass = New System.Windows.Forms.ComboBox()
        Me.OL5pass = New System.Windows.Forms.ComboBox()
        Me.OL4pass = New System.Windows.Forms.ComboBox()
        Me.OL3pass = New System.Windows.Forms.ComboBox()
        Me.OL2pass = New System.Windows.Forms.ComboBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.OL1pass = New System.Windows.Forms.ComboBox()
        Me.OL8run = New System.Windows.Forms.ComboBox()
        Me.OL7run = New System.Windows.Forms.ComboBox()
        Me.OL6run = New System.Windows.Forms.ComboBox()
        Me.OL5run = New System.Windows.Forms.ComboBox()
        Me.OL4run = New System.Windows.Forms.ComboBox()
        Me.OL3run = New System.Windows.Forms.ComboBox()
        Me.OL2run = New System.Windows.Forms.ComboBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.OL1run = New System.Windows.Forms.ComboBox()
        Me.OL7name = New System.Windows.Forms.TextBox()
        Me.OL8name = New System.Windows.Forms.TextBox()
        Me.OL6name = New System.Windows.Forms.TextBox()
        Me.OL4name = New System.Windows.Forms.TextBox()
        Me.OL5name = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.OL1name = New System.Windows.Forms.TextBox()
        Me.OL2name = New System.Windows.Forms.TextBox()
        Me.OL3name = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DL6TFLrating = New System.Windows.Forms.Label()
        Me.DL5TFLrating = New System.Windows.Forms.Label()
        Me.DL4TFLrating = New System.Windows.Forms.Label()
        Me.DL3TFLrating = New System.Windows.Forms.Label()
        Me.DL2TFLrating = New System.Windows.Forms.Label()
        Me.DL1TFLrating = New System.Windows.Forms.Label()
        Me.DL6INTrating = New System.Windows.Forms.Label()
        Me.DL5INTrating = New System.Windows.Forms.Label()
        Me.DL4INTrating = New System.Windows.Forms.Label()
        Me.DL3INTrating = New System.Windows.Forms.Label()
        Me.DL2INTrating = New System.Windows.Forms.Label()
        Me.DL1INTrating = New System.Windows.Forms.Label()
        Me.DL6SKrating = New System.Windows.Forms.Label()
        Me.DL5SKrating = New System.Windows.Forms.Label()
        Me.DL4SKrating = New System.Windows.Forms.Label()
        Me.DL3SKrating = New System.Windows.Forms.Label()
        Me.DL2SKrating = New System.Windows.Forms.Label()
        Me.DL1SKrating = New System.Windows.Forms.Label()
        Me.LB6TFLrating = New System.Windows.Forms.Label()
        Me.LB5TFLrating = New System.Windows.Forms.Label()
        Me.LB4TFLrating = New System.Windows.Forms.Label()
        Me.LB3TFLrating = New System.Windows.Forms.Label()
        Me.LB2TFLrating = New System.Windows.Forms.Label()
        Me.LB1TFLrating = New System.Windows.Forms.Label()
        Me.LB6INTrating = New System.Windows.Forms.Label()
        Me.LB5INTrating = New System.Windows.Forms.Label()
        Me.LB4INTrating = New System.Windows.Forms.Label()
        Me.LB3INTrating = New System.Windows.Forms.Label()
        Me.LB2INTrating = New System.Windows.Forms.Label()
        Me.LB1INTrating = New System.Windows.Forms.Label()
        Me.LB6SKrating = New System.Windows.Forms.Label()
        Me.LB5SKrating = New System.Windows.Forms.Label()
        Me.LB4SKrating = New System.Windows.Forms.Label()
        Me.LB3SKrating = New System.Windows.Forms.Label()
        Me.LB2SKrating = New System.Windows.Forms.Label()
        Me.LB1SKrating = New System.Windows.Forms.Label()
        Me.DL6gp = New System.Windows.Forms.TextBox()
        Me.DL5gp = New System.Windows.Forms.TextBox()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.DL2gp = New System.Windows.Forms.TextBox()
        Me.DL3gp = New System.Windows.Forms.TextBox()
        Me.DL4gp = New System.Windows.Forms.TextBox()
        Me.DL1gp = New System.Windows.Forms.TextBox()
        Me.LB6gp = New System.Windows.Forms.TextBox()
        Me.LB5gp = New System.Windows.Forms.TextBox()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.LB2gp = New System.Windows.Forms.TextBox()
        Me.LB3gp = New System.Windows.Forms.TextBox()
        Me.LB4gp = New System.Windows.Forms.TextBox()
        Me.LB1gp = New System.Windows.Forms.TextBox()
        Me.DB6gp = New System.Windows.Forms.TextBox()
        Me.DB5gp = New System.Windows.Forms.TextBox()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.DB2gp = New System.Windows.Forms.TextBox()
        Me.DB3gp = New System.Windows.Forms.TextBox()
        Me.DB4gp = New System.Windows.Forms.TextBox()
        Me.DB1gp = New System.Windows.Forms.TextBox()
        Me.DB6TFLrating = New System.Windows.Forms.Label()
        Me.DB5TFLrating = New System.Windows.Forms.Label()
        Me.DB4TFLrating = New System.Windows.Forms.Label()
        Me.DB3TFLrating = New System.Windows.Forms.Label()
        Me.DB2TFLrating = New System.Windows.Forms.Label()
        Me.DB1TFLrating = New System.Windows.Forms.Label()
        Me.DB6INTrating = New System.Windows.Forms.Label()
        Me.DB5INTrating = New System.Windows.Forms.Label()
        Me.DB4INTrating = New System.Windows.Forms.Label()
        Me.DB3INTrating = New System.Windows.Forms.Label()
        Me.DB2INTrating = New System.Windows.Forms.Label()
        Me.DB1INTrating = New System.Windows.Forms.Label()
        Me.DB6SKrating = New System.Windows.Forms.Label()
        Me.DB5SKrating = New System.Windows.Forms.Label()
        Me.DB4SKrating = New System.Windows.Forms.Label()
        Me.DB3SKrating = New System.Windows.Forms.Label()
        Me.DB2SKrating = New System.Windows.Forms.Label()
        Me.DB1SKrating = New System.Windows.Forms.Label()
        Me.DB6KRrating = New System.Windows.Forms.Label()
        Me.DB5KRrating = New System.Windows.Forms.Label()
        Me.DB4KRrating = New System.Windows.Forms.Label()
        Me.DB3KRrating = New System.Windows.Forms.Label()
        Me.DB2KRrating = New System.Windows.Forms.Label()
        Me.DB1KRrating = New System.Windows.Forms.Label()
        Me.DB6PRrating = New System.Windows.Forms.Label()
        Me.DB5PRrating = New System.Windows.Forms.Label()
        Me.DB4PRrating = New System.Windows.Forms.Label()
        Me.DB3PRrating = New System.Windows.Forms.Label()
        Me.DB2PRrating = New System.Windows.Forms.Label()
        Me.DB1PRrating = New System.Windows.Forms.Label()
        Me.DL6exp = New System.Windows.Forms.TextBox()
        Me.DL4exp = New System.Windows.Forms.TextBox()
        Me.DL5exp = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.DL1exp = New System.Windows.Forms.TextBox()
        Me.DL2exp = New System.Windows.Forms.TextBox()
        Me.DL3exp = New System.Windows.Forms.TextBox()
        Me.LB6exp = New System.Windows.Forms.TextBox()
        Me.LB4exp = New System.Windows.Forms.TextBox()
        Me.LB5exp = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.LB1exp = New System.Windows.Forms.TextBox()
        Me.LB2exp = New System.Windows.Forms.TextBox()
        Me.LB3exp = New System.Windows.Forms.TextBox()
        Me.DB6exp = New System.Windows.Forms.TextBox()
        Me.DB4exp = New System.Windows.Forms.TextBox()
        Me.DB5exp = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.DB1exp = New System.Windows.Forms.TextBox()
        Me.DB2exp = New System.Windows.Forms.TextBox()
        Me.DB3exp = New System.Windows.Forms.TextBox()
        Me.LB6notes = New System.Windows.Forms.TextBox()
        Me.LB6sk = New System.Windows.Forms.TextBox()
        Me.LB6int = New System.Windows.Forms.TextBox()
        Me.LB6tfl = New System.Windows.Forms.TextBox()
        Me.LB6name = New System.Windows.Forms.TextBox()
        Me.LB6tkl = New System.Windows.Forms.TextBox()
        Me.LB5notes = New System.Windows.Forms.TextBox()
        Me.LB5sk = New System.Windows.Forms.TextBox()
        Me.LB5int = New System.Windows.Forms.TextBox()
        Me.LB5tfl = New System.Windows.Forms.TextBox()
        Me.LB5name = New System.Windows.Forms.TextBox()
        Me.LB5tkl = New System.Windows.Forms.TextBox()
        Me.DL6notes = New System.Windows.Forms.TextBox()
        Me.DL5notes = New System.Windows.Forms.TextBox()
        Me.DL5sk = New System.Windows.Forms.TextBox()
        Me.DL6sk = New System.Windows.Forms.TextBox()
        Me.DL5int = New System.Windows.Forms.TextBox()
        Me.DL6int = New System.Windows.Forms.TextBox()
        Me.DL5tfl = New System.Windows.Forms.TextBox()
        Me.DL6tfl = New System.Windows.Forms.TextBox()
        Me.DL5name = New System.Windows.Forms.TextBox()
        Me.DL5tkl = New System.Windows.Forms.TextBox()
        Me.DL6name = New System.Windows.Forms.TextBox()
        Me.DL6tkl = New System.Windows.Forms.TextBox()
        Me.DB6pr = New System.Windows.Forms.TextBox()
        Me.DB6pryds = New System.Windows.Forms.TextBox()
        Me.DB6kr = New System.Windows.Forms.TextBox()
        Me.DB6kryds = New System.Windows.Forms.TextBox()
        Me.DB5pr = New System.Windows.Forms.TextBox()
        Me.DB5pryds = New System.Windows.Forms.TextBox()
        Me.DB5kr = New System.Windows.Forms.TextBox()
        Me.DB5kryds = New System.Windows.Forms.TextBox()
        Me.DB6notes = New System.Windows.Forms.TextBox()
        Me.DB5notes = New System.Windows.Forms.TextBox()
        Me.DB6sk = New System.Windows.Forms.TextBox()
        Me.DB5sk = New System.Windows.Forms.TextBox()
        Me.DB6int = New System.Windows.Forms.TextBox()
        Me.DB5int = New System.Windows.Forms.TextBox()
        Me.DB6tfl = New System.Windows.Forms.TextBox()
        Me.DB5tfl = New System.Windows.Forms.TextBox()
        Me.DB6tkl = New System.Windows.Forms.TextBox()
        Me.DB6name = New System.Windows.Forms.TextBox()
        Me.DB5tkl = New System.Windows.Forms.TextBox()
        Me.DB5name = New System.Windows.Forms.TextBox()
        Me.DB4pr = New System.Windows.Forms.TextBox()
        Me.DB4pryds = New System.Windows.Forms.TextBox()
        Me.DB4kr = New System.Windows.Forms.TextBox()
        Me.DB4kryds = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.DB1pr = New System.Windows.Forms.TextBox()
        Me.DB1pryds = New System.Windows.Forms.TextBox()
        Me.DB2pr = New System.Windows.Forms.TextBox()
        Me.DB2pryds = New System.Windows.Forms.TextBox()
        Me.DB3pr = New System.Windows.Forms.TextBox()
        Me.DB3pryds = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.DB1kr = New System.Windows.Forms.TextBox()
        Me.DB1kryds = New System.Windows.Forms.TextBox()
        Me.DB2kr = New System.Windows.Forms.TextBox()
        Me.DB2kryds = New System.Windows.Forms.TextBox()
        Me.DB3kr = New System.Windows.Forms.TextBox()
        Me.DB3kryds = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.DL1notes = New System.Windows.Forms.TextBox()
        Me.DL4notes = New System.Windows.Forms.TextBox()
        Me.DL2notes = New System.Windows.Forms.TextBox()
        Me.DL3notes = New System.Windows.Forms.TextBox()
        Me.LB1notes = New System.Windows.Forms.TextBox()
        Me.LB4notes = New System.Windows.Forms.TextBox()
        Me.LB2notes = New System.Windows.Forms.TextBox()
        Me.LB3notes = New System.Windows.Forms.TextBox()
        Me.DB1notes = New System.Windows.Forms.TextBox()
        Me.DB4notes = New System.Windows.Forms.TextBox()
        Me.DB2notes = New System.Windows.Forms.TextBox()
        Me.DB3notes = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.DL3sk = New System.Windows.Forms.TextBox()
        Me.DL4sk = New System.Windows.Forms.TextBox()
        Me.LB2sk = New System.Windows.Forms.TextBox()
        Me.LB3sk = New System.Windows.Forms.TextBox()
        Me.LB4sk = New System.Windows.Forms.TextBox()
        Me.DL1sk = New System.Windows.Forms.TextBox()
        Me.DL2sk = New System.Windows.Forms.TextBox()
        Me.LB1sk = New System.Windows.Forms.TextBox()
        Me.DB1sk = New System.Windows.Forms.TextBox()
        Me.DB4sk = New System.Windows.Forms.TextBox()
        Me.DB2sk = New System.Windows.Forms.TextBox()
        Me.DB3sk = New System.Windows.Forms.TextBox()
        Me.DL3int = New System.Windows.Forms.TextBox()
        Me.DL4int = New System.Windows.Forms.TextBox()
        Me.LB2int = New System.Windows.Forms.TextBox()
        Me.LB3int = New System.Windows.Forms.TextBox()
        Me.LB4int = New System.Windows.Forms.TextBox()
        Me.DL1int = New System.Windows.Forms.TextBox()
        Me.DL2int = New System.Windows.Forms.TextBox()
        Me.LB1int = New System.Windows.Forms.TextBox()
        Me.DB1int = New System.Windows.Forms.TextBox()
        Me.DB4int = New System.Windows.Forms.TextBox()
        Me.DB2int = New System.Windows.Forms.TextBox()
        Me.DB3int = New System.Windows.Forms.TextBox()
        Me.DL3tfl = New System.Windows.Forms.TextBox()
        Me.DL4tfl = New System.Windows.Forms.TextBox()
        Me.LB2tfl = New System.Windows.Forms.TextBox()
        Me.LB3tfl = New System.Windows.Forms.TextBox()
        Me.LB4tfl = New System.Windows.Forms.TextBox()
        Me.DL1tfl = New System.Windows.Forms.TextBox()
        Me.DL2tfl = New System.Windows.Forms.TextBox()
        Me.LB1tfl = New System.Windows.Forms.TextBox()
        Me.DB1tfl = New System.Windows.Forms.TextBox()
        Me.DB4tfl = New System.Windows.Forms.TextBox()
        Me.DB2tfl = New System.Windows.Forms.TextBox()
        Me.DB3tfl = New System.Windows.Forms.TextBox()
        Me.DL3name = New System.Windows.Forms.TextBox()
        Me.DL3tkl = New System.Windows.Forms.TextBox()
        Me.DL4name = New System.Windows.Forms.TextBox()
        Me.DL4tkl = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SeasonLength = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Penaltycount = New System.Windows.Forms.TextBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.KR4PRrating = New System.Windows.Forms.Label()
        Me.KR3PRrating = New System.Windows.Forms.Label()
        Me.KR2PRrating = New System.Windows.Forms.Label()
        Me.KR1PRrating = New System.Windows.Forms.Label()
        Me.KR4KRrating = New System.Windows.Forms.Label()
        Me.KR3KRrating = New System.Windows.Forms.Label()
        Me.KR2KRrating = New System.Windows.Forms.Label()
        Me.KR1KRrating = New System.Windows.Forms.Label()
        Me.K5Prating = New System.Windows.Forms.Label()
        Me.K4Prating = New System.Windows.Forms.Label()
        Me.K3Prating = New System.Windows.Forms.Label()
        Me.K2Prating = New System.Windows.Forms.Label()
        Me.K1Prating = New System.Windows.Forms.Label()
        Me.K5shortrating = New System.Windows.Forms.Label()
        Me.K4shortrating = New System.Windows.Forms.Label()
        Me.K3shortrating = New System.Windows.Forms.Label()
        Me.K2shortrating = New System.Windows.Forms.Label()
        Me.K1shortrating = New System.Windows.Forms.Label()
        Me.K5midrating = New System.Windows.Forms.Label()
        Me.K4midrating = New System.Windows.Forms.Label()
        Me.K3midrating = New System.Windows.Forms.Label()
        Me.K2midrating = New System.Windows.Forms.Label()
        Me.K1midrating = New System.Windows.Forms.Label()
        Me.K5longrating = New System.Windows.Forms.Label()
        Me.K4longrating = New System.Windows.Forms.Label()
        Me.K3longrating = New System.Windows.Forms.Label()
        Me.K2longrating = New System.Windows.Forms.Label()
        Me.K1longrating = New System.Windows.Forms.Label()
        Me.KR4exp = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.KR1exp = New System.Windows.Forms.TextBox()
        Me.KR2exp = New System.Windows.Forms.TextBox()
        Me.KR3exp = New System.Windows.Forms.TextBox()
        Me.K4exp = New System.Windows.Forms.TextBox()
        Me.K5exp = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.K1exp = New System.Windows.Forms.TextBox()
        Me.K2exp = New System.Windows.Forms.TextBox()
        Me.K3exp = New System.Windows.Forms.TextBox()
        Me.KR4notes = New System.Windows.Forms.TextBox()
        Me.KR3notes = New System.Windows.Forms.TextBox()
        Me.KR2notes = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.KR1notes = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.KR3name = New System.Windows.Forms.TextBox()
        Me.KR4name = New System.Windows.Forms.TextBox()
        Me.KR4pr = New System.Windows.Forms.TextBox()
        Me.KR4pryds = New System.Windows.Forms.TextBox()
        Me.KR4kr = New System.Windows.Forms.TextBox()
        Me.KR4kryds = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KR1pr = New System.Windows.Forms.TextBox()
        Me.KR1pryds = New System.Windows.Forms.TextBox()
        Me.KR2pr = New System.Windows.Forms.TextBox()
        Me.KR2pryds = New System.Windows.Forms.TextBox()
        Me.KR3pr = New System.Windows.Forms.TextBox()
        Me.KR3pryds = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.KR1kr = New System.Windows.Forms.TextBox()
        Me.KR1kryds = New System.Windows.Forms.TextBox()
        Me.KR2kr = New System.Windows.Forms.TextBox()
        Me.KR2kryds = New System.Windows.Forms.TextBox()
        Me.KR3kr = New System.Windows.Forms.TextBox()
        Me.KR3kryds = New System.Windows.Forms.TextBox()
        Me.K5lgmade = New System.Windows.Forms.TextBox()
        Me.K5lgatt = New System.Windows.Forms.TextBox()
        Me.K5midmade = New System.Windows.Forms.TextBox()
        Me.K5midatt = New System.Windows.Forms.TextBox()
        Me.K5notes = New System.Windows.Forms.TextBox()
        Me.K5tb = New System.Windows.Forms.TextBox()
        Me.K5name = New System.Windows.Forms.TextBox()
        Me.K5shmade = New System.Windows.Forms.TextBox()
        Me.K5shatt = New System.Windows.Forms.TextBox()
        Me.K5lg = New System.Windows.Forms.TextBox()
        Me.K5p = New System.Windows.Forms.TextBox()
        Me.K5pyds = New System.Windows.Forms.TextBox()
        Me.K4lgmade = New System.Windows.Forms.TextBox()
        Me.K4lgatt = New System.Windows.Forms.TextBox()
        Me.K4midmade = New System.Windows.Forms.TextBox()
        Me.K4midatt = New System.Windows.Forms.TextBox()
        Me.K4notes = New System.Windows.Forms.TextBox()
        Me.K4tb = New System.Windows.Forms.TextBox()
        Me.K4name = New System.Windows.Forms.TextBox()
        Me.K4shmade = New System.Windows.Forms.TextBox()
        Me.K4shatt = New System.Windows.Forms.TextBox()
        Me.K4lg = New System.Windows.Forms.TextBox()
        Me.K4p = New System.Windows.Forms.TextBox()
        Me.K4pyds = New System.Windows.Forms.TextBox()
        Me.K3lgmade = New System.Windows.Forms.TextBox()
        Me.K3lgatt = New System.Windows.Forms.TextBox()
        Me.K3midmade = New System.Windows.Forms.TextBox()
        Me.K3midatt = New System.Windows.Forms.TextBox()
        Me.K3notes = New System.Windows.Forms.TextBox()
        Me.K3tb = New System.Windows.Forms.TextBox()
        Me.K3name = New System.Windows.Forms.TextBox()
        Me.K3shmade = New System.Windows.Forms.TextBox()
        Me.K3shatt = New System.Windows.Forms.TextBox()
        Me.K3lg = New System.Windows.Forms.TextBox()
        Me.K3p = New System.Windows.Forms.TextBox()
        Me.K3pyds = New System.Windows.Forms.TextBox()
        Me.K2lgmade = New System.Windows.Forms.TextBox()
        Me.K2lgatt = New System.Windows.Forms.TextBox()
        Me.K2midmade = New System.Windows.Forms.TextBox()
        Me.K2midatt = New System.Windows.Forms.TextBox()
        Me.K2notes = New System.Windows.Forms.TextBox()
        Me.K2tb = New System.Windows.Forms.TextBox()
        Me.K2name = New System.Windows.Forms.TextBox()
        Me.K2shmade = New System.Windows.Forms.TextBox()
        Me.K2shatt = New System.Windows.Forms.TextBox()
        Me.K2lg = New System.Windows.Forms.TextBox()
        Me.K2p = New System.Windows.Forms.TextBox()
        Me.K2pyds = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.K1lgmade = New System.Windows.Forms.TextBox()
        Me.K1lgatt = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.K1midmade = New System.Windows.Forms.TextBox()
        Me.K1midatt = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.K1notes = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.K1tb = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.savebutton = New System.Windows.Forms.Button()
        Me.ColorDialog3 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog4 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog5 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog6 = New System.Windows.Forms.ColorDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColorDialog7 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog8 = New System.Windows.Forms.ColorDialog()
        Me.ColorDialog9 = New System.Windows.Forms.ColorDialog()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.developbutton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'QB1name
        '
        Me.QB1name.Enabled = False
        Me.QB1name.Location = New System.Drawing.Point(23, 20)
        Me.QB1name.Name = "QB1name"
        Me.QB1name.Size = New System.Drawing.Size(150, 20)
        Me.QB1name.TabIndex = 1
        '
        'QB1comp
        '
        Me.QB1comp.Location = New System.Drawing.Point(175, 20)
        Me.QB1comp.Name = "QB1comp"
        Me.QB1comp.Size = New System.Drawing.Size(28, 20)
        Me.QB1comp.TabIndex = 2
        Me.QB1comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1att
        '
        Me.QB1att.Location = New System.Drawing.Point(203, 20)
        Me.QB1att.Name = "QB1att"
        Me.QB1att.Size = New System.Drawing.Size(28, 20)
        Me.QB1att.TabIndex = 3
        Me.QB1att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1td
        '
        Me.QB1td.Location = New System.Drawing.Point(256, 20)
        Me.QB1td.Name = "QB1td"
        Me.QB1td.Size = New System.Drawing.Size(20, 20)
        Me.QB1td.TabIndex = 4
        Me.QB1td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB1int
        '
        Me.QB1int.Location = New System.Drawing.Point(276, 20)
        Me.QB1int.Name = "QB1int"
        Me.QB1int.Size = New System.Drawing.Size(20, 20)
        Me.QB1int.TabIndex = 5
        Me.QB1int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2int
        '
        Me.QB2int.Location = New System.Drawing.Point(276, 41)
        Me.QB2int.Name = "QB2int"
        Me.QB2int.Size = New System.Drawing.Size(20, 20)
        Me.QB2int.TabIndex = 15
        Me.QB2int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2td
        '
        Me.QB2td.Location = New System.Drawing.Point(256, 41)
        Me.QB2td.Name = "QB2td"
        Me.QB2td.Size = New System.Drawing.Size(20, 20)
        Me.QB2td.TabIndex = 14
        Me.QB2td.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2att
        '
        Me.QB2att.Location = New System.Drawing.Point(203, 41)
        Me.QB2att.Name = "QB2att"
        Me.QB2att.Size = New System.Drawing.Size(28, 20)
        Me.QB2att.TabIndex = 13
        Me.QB2att.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2comp
        '
        Me.QB2comp.Location = New System.Drawing.Point(175, 41)
        Me.QB2comp.Name = "QB2comp"
        Me.QB2comp.Size = New System.Drawing.Size(28, 20)
        Me.QB2comp.TabIndex = 12
        Me.QB2comp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'QB2name
        '
        Me.QB2name.Enabled = False
        Me.QB2name.Location = New System.Drawing.Point(23, 41)
        Me.QB2name.Name = "QB2name"
        Me.QB2name.Size = New System.Drawing.Size(150, 20)
        Me.QB2name.TabIndex = 11
        '
        'RB2yds
        '
        Me.RB2yds.Location = New System.Drawing.Point(203, 139)
        Me.RB2yds.Name = "RB2yds"
        Me.RB2yds.Size = New System.Drawing.Size(35, 20)
        Me.RB2yds.TabIndex = 56
        Me.RB2yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2car
        '
        Me.RB2car.Location = New System.Drawing.Point(175, 139)
        Me.RB2car.Name = "RB2car"
        Me.RB2car.Size = New System.Drawing.Size(28, 20)
        Me.RB2car.TabIndex = 55
        Me.RB2car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB2name
        '
        Me.RB2name.Enabled = False
        Me.RB2name.Location = New System.Drawing.Point(23, 139)
        Me.RB2name.Name = "RB2name"
        Me.RB2name.Size = New System.Drawing.Size(150, 20)
        Me.RB2name.TabIndex = 54
        '
        'RB1yds
        '
        Me.RB1yds.Location = New System.Drawing.Point(203, 118)
        Me.RB1yds.Name = "RB1yds"
        Me.RB1yds.Size = New System.Drawing.Size(35, 20)
        Me.RB1yds.TabIndex = 43
        Me.RB1yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1car
        '
        Me.RB1car.Location = New System.Drawing.Point(175, 118)
        Me.RB1car.Name = "RB1car"
        Me.RB1car.Size = New System.Drawing.Size(28, 20)
        Me.RB1car.TabIndex = 42
        Me.RB1car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB1name
        '
        Me.RB1name.Enabled = False
        Me.RB1name.Location = New System.Drawing.Point(23, 118)
        Me.RB1name.Name = "RB1name"
        Me.RB1name.Size = New System.Drawing.Size(150, 20)
        Me.RB1name.TabIndex = 41
        '
        'RB3yds
        '
        Me.RB3yds.Location = New System.Drawing.Point(203, 160)
        Me.RB3yds.Name = "RB3yds"
        Me.RB3yds.Size = New System.Drawing.Size(35, 20)
        Me.RB3yds.TabIndex = 69
        Me.RB3yds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3car
        '
        Me.RB3car.Location = New System.Drawing.Point(175, 160)
        Me.RB3car.Name = "RB3car"
        Me.RB3car.Size = New System.Drawing.Size(28, 20)
        Me.RB3car.TabIndex = 68
        Me.RB3car.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB3name
        '
        Me.RB3name.Enabled = False
        Me.RB3name.Location = New System.Drawing.Point(23, 160)
        Me.RB3name.Name = "RB3name"
        Me.RB3name.Size = New System.Drawing.Size(150, 20)
        Me.RB3name.TabIndex = 67
        '
        'K1shatt
        '
        Me.K1shatt.Location = New System.Drawing.Point(315, 55)
        Me.K1shatt.Name = "K1shatt"
        Me.K1shatt.Size = New System.Drawing.Size(24, 20)
        Me.K1shatt.TabIndex = 449
        Me.K1shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1shmade
        '
        Me.K1shmade.Location = New System.Drawing.Point(288, 55)
        Me.K1shmade.Name = "K1shmade"
        Me.K1shmade.Size = New System.Drawing.Size(24, 20)
        Me.K1shmade.TabIndex = 448
        Me.K1shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1name
        '
        Me.K1name.Enabled = False
        Me.K1name.Location = New System.Drawing.Point(23, 55)
        Me.K1name.Name = "K1name"
        Me.K1name.Size = New System.Drawing.Size(150, 20)
        Me.K1name.TabIndex = 445
        '
        'K1lg
        '
        Me.K1lg.Location = New System.Drawing.Point(548, 55)
        Me.K1lg.Name = "K1lg"
        Me.K1lg.Size = New System.Drawing.Size(24, 20)
        Me.K1lg.TabIndex = 454
        Me.K1lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1pyds
        '
        Me.K1pyds.Location = New System.Drawing.Point(210, 55)
        Me.K1pyds.Name = "K1pyds"
        Me.K1pyds.Size = New System.Drawing.Size(38, 20)
        Me.K1pyds.TabIndex = 447
        Me.K1pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'K1p
        '
        Me.K1p.Location = New System.Drawing.Point(178, 55)
        Me.K1p.Name = "K1p"
        Me.K1p.Size = New System.Drawing.Size(28, 20)
        Me.K1p.TabIndex = 446
        Me.K1p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KR2name
        '
        Me.KR2name.Enabled = False
        Me.KR2name.Location = New System.Drawing.Point(23, 249)
        Me.KR2name.Name = "KR2name"
        Me.KR2name.Size = New System.Drawing.Size(150, 20)
        Me.KR2name.TabIndex = 517
        '
        'KR1name
        '
        Me.KR1name.Enabled = False
        Me.KR1name.Location = New System.Drawing.Point(23, 227)
        Me.KR1name.Name = "KR1name"
        Me.KR1name.Size = New System.Drawing.Size(150, 20)
        Me.KR1name.TabIndex = 510
        '
        'DL2TKL
        '
        Me.DL2TKL.Location = New System.Drawing.Point(209, 317)
        Me.DL2TKL.Name = "DL2TKL"
        Me.DL2TKL.Size = New System.Drawing.Size(28, 20)
        Me.DL2TKL.TabIndex = 412
        Me.DL2TKL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL2name
        '
        Me.DL2name.Enabled = False
        Me.DL2name.Location = New System.Drawing.Point(25, 317)
        Me.DL2name.Name = "DL2name"
        Me.DL2name.Size = New System.Drawing.Size(155, 20)
        Me.DL2name.TabIndex = 410
        '
        'DL1tkl
        '
        Me.DL1tkl.Location = New System.Drawing.Point(209, 297)
        Me.DL1tkl.Name = "DL1tkl"
        Me.DL1tkl.Size = New System.Drawing.Size(28, 20)
        Me.DL1tkl.TabIndex = 404
        Me.DL1tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL1name
        '
        Me.DL1name.Enabled = False
        Me.DL1name.Location = New System.Drawing.Point(25, 297)
        Me.DL1name.Name = "DL1name"
        Me.DL1name.Size = New System.Drawing.Size(155, 20)
        Me.DL1name.TabIndex = 402
        '
        'LB4tkl
        '
        Me.LB4tkl.Location = New System.Drawing.Point(209, 223)
        Me.LB4tkl.Name = "LB4tkl"
        Me.LB4tkl.Size = New System.Drawing.Size(28, 20)
        Me.LB4tkl.TabIndex = 380
        Me.LB4tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4name
        '
        Me.LB4name.Enabled = False
        Me.LB4name.Location = New System.Drawing.Point(25, 223)
        Me.LB4name.Name = "LB4name"
        Me.LB4name.Size = New System.Drawing.Size(155, 20)
        Me.LB4name.TabIndex = 378
        '
        'LB3tkl
        '
        Me.LB3tkl.Location = New System.Drawing.Point(209, 203)
        Me.LB3tkl.Name = "LB3tkl"
        Me.LB3tkl.Size = New System.Drawing.Size(28, 20)
        Me.LB3tkl.TabIndex = 372
        Me.LB3tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3name
        '
        Me.LB3name.Enabled = False
        Me.LB3name.Location = New System.Drawing.Point(25, 203)
        Me.LB3name.Name = "LB3name"
        Me.LB3name.Size = New System.Drawing.Size(155, 20)
        Me.LB3name.TabIndex = 370
        '
        'LB2tkl
        '
        Me.LB2tkl.Location = New System.Drawing.Point(209, 183)
        Me.LB2tkl.Name = "LB2tkl"
        Me.LB2tkl.Size = New System.Drawing.Size(28, 20)
        Me.LB2tkl.TabIndex = 364
        Me.LB2tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB2name
        '
        Me.LB2name.Enabled = False
        Me.LB2name.Location = New System.Drawing.Point(25, 183)
        Me.LB2name.Name = "LB2name"
        Me.LB2name.Size = New System.Drawing.Size(155, 20)
        Me.LB2name.TabIndex = 362
        '
        'LB1tkl
        '
        Me.LB1tkl.Location = New System.Drawing.Point(209, 163)
        Me.LB1tkl.Name = "LB1tkl"
        Me.LB1tkl.Size = New System.Drawing.Size(28, 20)
        Me.LB1tkl.TabIndex = 356
        Me.LB1tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB1name
        '
        Me.LB1name.Enabled = False
        Me.LB1name.Location = New System.Drawing.Point(25, 163)
        Me.LB1name.Name = "LB1name"
        Me.LB1name.Size = New System.Drawing.Size(155, 20)
        Me.LB1name.TabIndex = 354
        '
        'DB4tkl
        '
        Me.DB4tkl.Location = New System.Drawing.Point(209, 89)
        Me.DB4tkl.Name = "DB4tkl"
        Me.DB4tkl.Size = New System.Drawing.Size(28, 20)
        Me.DB4tkl.TabIndex = 320
        Me.DB4tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4name
        '
        Me.DB4name.Enabled = False
        Me.DB4name.Location = New System.Drawing.Point(25, 89)
        Me.DB4name.Name = "DB4name"
        Me.DB4name.Size = New System.Drawing.Size(155, 20)
        Me.DB4name.TabIndex = 318
        '
        'DB3tkl
        '
        Me.DB3tkl.Location = New System.Drawing.Point(209, 69)
        Me.DB3tkl.Name = "DB3tkl"
        Me.DB3tkl.Size = New System.Drawing.Size(28, 20)
        Me.DB3tkl.TabIndex = 308
        Me.DB3tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3name
        '
        Me.DB3name.Enabled = False
        Me.DB3name.Location = New System.Drawing.Point(25, 69)
        Me.DB3name.Name = "DB3name"
        Me.DB3name.Size = New System.Drawing.Size(155, 20)
        Me.DB3name.TabIndex = 306
        '
        'DB2tkl
        '
        Me.DB2tkl.Location = New System.Drawing.Point(209, 49)
        Me.DB2tkl.Name = "DB2tkl"
        Me.DB2tkl.Size = New System.Drawing.Size(28, 20)
        Me.DB2tkl.TabIndex = 296
        Me.DB2tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2name
        '
        Me.DB2name.Enabled = False
        Me.DB2name.Location = New System.Drawing.Point(25, 49)
        Me.DB2name.Name = "DB2name"
        Me.DB2name.Size = New System.Drawing.Size(155, 20)
        Me.DB2name.TabIndex = 294
        '
        'DB1tkl
        '
        Me.DB1tkl.Location = New System.Drawing.Point(209, 29)
        Me.DB1tkl.Name = "DB1tkl"
        Me.DB1tkl.Size = New System.Drawing.Size(28, 20)
        Me.DB1tkl.TabIndex = 284
        Me.DB1tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1name
        '
        Me.DB1name.Enabled = False
        Me.DB1name.Location = New System.Drawing.Point(25, 29)
        Me.DB1name.Name = "DB1name"
        Me.DB1name.Size = New System.Drawing.Size(155, 20)
        Me.DB1name.TabIndex = 282
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Location = New System.Drawing.Point(22, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 12)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Quarterbacks"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Location = New System.Drawing.Point(21, 104)
        Me.Label5.Name = "Label5"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class
