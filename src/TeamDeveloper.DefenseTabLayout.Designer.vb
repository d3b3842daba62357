Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.TabPage3.Controls.Add(Me.LB4SKrating)
        Me.TabPage3.Controls.Add(Me.LB3SKrating)
        Me.TabPage3.Controls.Add(Me.LB2SKrating)
        Me.TabPage3.Controls.Add(Me.LB1SKrating)
        Me.TabPage3.Controls.Add(Me.DL6gp)
        Me.TabPage3.Controls.Add(Me.DL5gp)
        Me.TabPage3.Controls.Add(Me.Label216)
        Me.TabPage3.Controls.Add(Me.DL2gp)
        Me.TabPage3.Controls.Add(Me.DL3gp)
        Me.TabPage3.Controls.Add(Me.DL4gp)
        Me.TabPage3.Controls.Add(Me.DL1gp)
        Me.TabPage3.Controls.Add(Me.LB6gp)
        Me.TabPage3.Controls.Add(Me.LB5gp)
        Me.TabPage3.Controls.Add(Me.Label215)
        Me.TabPage3.Controls.Add(Me.LB2gp)
        Me.TabPage3.Controls.Add(Me.LB3gp)
        Me.TabPage3.Controls.Add(Me.LB4gp)
        Me.TabPage3.Controls.Add(Me.LB1gp)
        Me.TabPage3.Controls.Add(Me.DB6gp)
        Me.TabPage3.Controls.Add(Me.DB5gp)
        Me.TabPage3.Controls.Add(Me.Label214)
        Me.TabPage3.Controls.Add(Me.DB2gp)
        Me.TabPage3.Controls.Add(Me.DB3gp)
        Me.TabPage3.Controls.Add(Me.DB4gp)
        Me.TabPage3.Controls.Add(Me.DB1gp)
        Me.TabPage3.Controls.Add(Me.DB6TFLrating)
        Me.TabPage3.Controls.Add(Me.DB5TFLrating)
        Me.TabPage3.Controls.Add(Me.DB4TFLrating)
        Me.TabPage3.Controls.Add(Me.DB3TFLrating)
        Me.TabPage3.Controls.Add(Me.DB2TFLrating)
        Me.TabPage3.Controls.Add(Me.DB1TFLrating)
        Me.TabPage3.Controls.Add(Me.DB6INTrating)
        Me.TabPage3.Controls.Add(Me.DB5INTrating)
        Me.TabPage3.Controls.Add(Me.DB4INTrating)
        Me.TabPage3.Controls.Add(Me.DB3INTrating)
        Me.TabPage3.Controls.Add(Me.DB2INTrating)
        Me.TabPage3.Controls.Add(Me.DB1INTrating)
        Me.TabPage3.Controls.Add(Me.DB6SKrating)
        Me.TabPage3.Controls.Add(Me.DB5SKrating)
        Me.TabPage3.Controls.Add(Me.DB4SKrating)
        Me.TabPage3.Controls.Add(Me.DB3SKrating)
        Me.TabPage3.Controls.Add(Me.DB2SKrating)
        Me.TabPage3.Controls.Add(Me.DB1SKrating)
        Me.TabPage3.Controls.Add(Me.DB6KRrating)
        Me.TabPage3.Controls.Add(Me.DB5KRrating)
        Me.TabPage3.Controls.Add(Me.DB4KRrating)
        Me.TabPage3.Controls.Add(Me.DB3KRrating)
        Me.TabPage3.Controls.Add(Me.DB2KRrating)
        Me.TabPage3.Controls.Add(Me.DB1KRrating)
        Me.TabPage3.Controls.Add(Me.DB6PRrating)
        Me.TabPage3.Controls.Add(Me.DB5PRrating)
        Me.TabPage3.Controls.Add(Me.DB4PRrating)
        Me.TabPage3.Controls.Add(Me.DB3PRrating)
        Me.TabPage3.Controls.Add(Me.DB2PRrating)
        Me.TabPage3.Controls.Add(Me.DB1PRrating)
        Me.TabPage3.Controls.Add(Me.DL6exp)
        Me.TabPage3.Controls.Add(Me.DL4exp)
        Me.TabPage3.Controls.Add(Me.DL5exp)
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Controls.Add(Me.DL1exp)
        Me.TabPage3.Controls.Add(Me.DL2exp)
        Me.TabPage3.Controls.Add(Me.DL3exp)
        Me.TabPage3.Controls.Add(Me.LB6exp)
        Me.TabPage3.Controls.Add(Me.LB4exp)
        Me.TabPage3.Controls.Add(Me.LB5exp)
        Me.TabPage3.Controls.Add(Me.Label99)
        Me.TabPage3.Controls.Add(Me.LB1exp)
        Me.TabPage3.Controls.Add(Me.LB2exp)
        Me.TabPage3.Controls.Add(Me.LB3exp)
        Me.TabPage3.Controls.Add(Me.DB6exp)
        Me.TabPage3.Controls.Add(Me.DB4exp)
        Me.TabPage3.Controls.Add(Me.DB5exp)
        Me.TabPage3.Controls.Add(Me.Label97)
        Me.TabPage3.Controls.Add(Me.DB1exp)
        Me.TabPage3.Controls.Add(Me.DB2exp)
        Me.TabPage3.Controls.Add(Me.DB3exp)
        Me.TabPage3.Controls.Add(Me.LB6notes)
        Me.TabPage3.Controls.Add(Me.LB6sk)
        Me.TabPage3.Controls.Add(Me.LB6int)
        Me.TabPage3.Controls.Add(Me.LB6tfl)
        Me.TabPage3.Controls.Add(Me.LB6name)
        Me.TabPage3.Controls.Add(Me.LB6tkl)
        Me.TabPage3.Controls.Add(Me.LB5notes)
        Me.TabPage3.Controls.Add(Me.LB5sk)
        Me.TabPage3.Controls.Add(Me.LB5int)
        Me.TabPage3.Controls.Add(Me.LB5tfl)
        Me.TabPage3.Controls.Add(Me.LB5name)
        Me.TabPage3.Controls.Add(Me.LB5tkl)
        Me.TabPage3.Controls.Add(Me.DL6notes)
        Me.TabPage3.Controls.Add(Me.DL5notes)
        Me.TabPage3.Controls.Add(Me.DL5sk)
        Me.TabPage3.Controls.Add(Me.DL6sk)
        Me.TabPage3.Controls.Add(Me.DL5int)
        Me.TabPage3.Controls.Add(Me.DL6int)
        Me.TabPage3.Controls.Add(Me.DL5tfl)
        Me.TabPage3.Controls.Add(Me.DL6tfl)
        Me.TabPage3.Controls.Add(Me.DL5name)
        Me.TabPage3.Controls.Add(Me.DL5tkl)
        Me.TabPage3.Controls.Add(Me.DL6name)
        Me.TabPage3.Controls.Add(Me.DL6tkl)
        Me.TabPage3.Controls.Add(Me.DB6pr)
        Me.TabPage3.Controls.Add(Me.DB6pryds)
        Me.TabPage3.Controls.Add(Me.DB6kr)
        Me.TabPage3.Controls.Add(Me.DB6kryds)
        Me.TabPage3.Controls.Add(Me.DB5pr)
        Me.TabPage3.Controls.Add(Me.DB5pryds)
        Me.TabPage3.Controls.Add(Me.DB5kr)
        Me.TabPage3.Controls.Add(Me.DB5kryds)
        Me.TabPage3.Controls.Add(Me.DB6notes)
        Me.TabPage3.Controls.Add(Me.DB5notes)
        Me.TabPage3.Controls.Add(Me.DB6sk)
        Me.TabPage3.Controls.Add(Me.DB5sk)
        Me.TabPage3.Controls.Add(Me.DB6int)
        Me.TabPage3.Controls.Add(Me.DB5int)
        Me.TabPage3.Controls.Add(Me.DB6tfl)
        Me.TabPage3.Controls.Add(Me.DB5tfl)
        Me.TabPage3.Controls.Add(Me.DB6tkl)
        Me.TabPage3.Controls.Add(Me.DB6name)
        Me.TabPage3.Controls.Add(Me.DB5tkl)
        Me.TabPage3.Controls.Add(Me.DB5name)
        Me.TabPage3.Controls.Add(Me.DB4pr)
        Me.TabPage3.Controls.Add(Me.DB4pryds)
        Me.TabPage3.Controls.Add(Me.DB4kr)
        Me.TabPage3.Controls.Add(Me.DB4kryds)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.DB1pr)
        Me.TabPage3.Controls.Add(Me.DB1pryds)
        Me.TabPage3.Controls.Add(Me.DB2pr)
        Me.TabPage3.Controls.Add(Me.DB2pryds)
        Me.TabPage3.Controls.Add(Me.DB3pr)
        Me.TabPage3.Controls.Add(Me.DB3pryds)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.DB1kr)
        Me.TabPage3.Controls.Add(Me.DB1kryds)
        Me.TabPage3.Controls.Add(Me.DB2kr)
        Me.TabPage3.Controls.Add(Me.DB2kryds)
        Me.TabPage3.Controls.Add(Me.DB3kr)
        Me.TabPage3.Controls.Add(Me.DB3kryds)
        Me.TabPage3.Controls.Add(Me.Label117)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.DL1notes)
        Me.TabPage3.Controls.Add(Me.DL4notes)
        Me.TabPage3.Controls.Add(Me.DL2notes)
        Me.TabPage3.Controls.Add(Me.DL3notes)
        Me.TabPage3.Controls.Add(Me.LB1notes)
        Me.TabPage3.Controls.Add(Me.LB4notes)
        Me.TabPage3.Controls.Add(Me.LB2notes)
        Me.TabPage3.Controls.Add(Me.LB3notes)
        Me.TabPage3.Controls.Add(Me.DB1notes)
        Me.TabPage3.Controls.Add(Me.DB4notes)
        Me.TabPage3.Controls.Add(Me.DB2notes)
        Me.TabPage3.Controls.Add(Me.DB3notes)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.DL3sk)
        Me.TabPage3.Controls.Add(Me.DL4sk)
        Me.TabPage3.Controls.Add(Me.LB2sk)
        Me.TabPage3.Controls.Add(Me.LB3sk)
        Me.TabPage3.Controls.Add(Me.LB4sk)
        Me.TabPage3.Controls.Add(Me.DL1sk)
        Me.TabPage3.Controls.Add(Me.DL2sk)
        Me.TabPage3.Controls.Add(Me.LB1sk)
        Me.TabPage3.Controls.Add(Me.DB1sk)
        Me.TabPage3.Controls.Add(Me.DB4sk)
        Me.TabPage3.Controls.Add(Me.DB2sk)
        Me.TabPage3.Controls.Add(Me.DB3sk)
        Me.TabPage3.Controls.Add(Me.DL3int)
        Me.TabPage3.Controls.Add(Me.DL4int)
        Me.TabPage3.Controls.Add(Me.LB2int)
        Me.TabPage3.Controls.Add(Me.LB3int)
        Me.TabPage3.Controls.Add(Me.LB4int)
        Me.TabPage3.Controls.Add(Me.DL1int)
        Me.TabPage3.Controls.Add(Me.DL2int)
        Me.TabPage3.Controls.Add(Me.LB1int)
        Me.TabPage3.Controls.Add(Me.DB1int)
        Me.TabPage3.Controls.Add(Me.DB4int)
        Me.TabPage3.Controls.Add(Me.DB2int)
        Me.TabPage3.Controls.Add(Me.DB3int)
        Me.TabPage3.Controls.Add(Me.DL3tfl)
        Me.TabPage3.Controls.Add(Me.DL4tfl)
        Me.TabPage3.Controls.Add(Me.LB2tfl)
        Me.TabPage3.Controls.Add(Me.LB3tfl)
        Me.TabPage3.Controls.Add(Me.LB4tfl)
        Me.TabPage3.Controls.Add(Me.DL1tfl)
        Me.TabPage3.Controls.Add(Me.DL2tfl)
        Me.TabPage3.Controls.Add(Me.LB1tfl)
        Me.TabPage3.Controls.Add(Me.DB1tfl)
        Me.TabPage3.Controls.Add(Me.DB4tfl)
        Me.TabPage3.Controls.Add(Me.DB2tfl)
        Me.TabPage3.Controls.Add(Me.DB3tfl)
        Me.TabPage3.Controls.Add(Me.DL3name)
        Me.TabPage3.Controls.Add(Me.DL3tkl)
        Me.TabPage3.Controls.Add(Me.DL4name)
        Me.TabPage3.Controls.Add(Me.DL4tkl)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.LB2name)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.LB2tkl)
        Me.TabPage3.Controls.Add(Me.LB3name)
        Me.TabPage3.Controls.Add(Me.LB3tkl)
        Me.TabPage3.Controls.Add(Me.LB4name)
        Me.TabPage3.Controls.Add(Me.LB4tkl)
        Me.TabPage3.Controls.Add(Me.DL1name)
        Me.TabPage3.Controls.Add(Me.DL1tkl)
        Me.TabPage3.Controls.Add(Me.DL2name)
        Me.TabPage3.Controls.Add(Me.DL2TKL)
        Me.TabPage3.Controls.Add(Me.LB1tkl)
        Me.TabPage3.Controls.Add(Me.DB1name)
        Me.TabPage3.Controls.Add(Me.LB1name)
        Me.TabPage3.Controls.Add(Me.DB1tkl)
        Me.TabPage3.Controls.Add(Me.DB4tkl)
        Me.TabPage3.Controls.Add(Me.DB2name)
        Me.TabPage3.Controls.Add(Me.DB4name)
        Me.TabPage3.Controls.Add(Me.DB2tkl)
        Me.TabPage3.Controls.Add(Me.DB3tkl)
        Me.TabPage3.Controls.Add(Me.DB3name)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(795, 418)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "     DEFENSE     "
        '
        'DL6TFLrating
        '
        Me.DL6TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL6TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL6TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL6TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL6TFLrating.Location = New System.Drawing.Point(318, 397)
        Me.DL6TFLrating.Name = "DL6TFLrating"
        Me.DL6TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DL6TFLrating.TabIndex = 838
        Me.DL6TFLrating.Text = "70"
        Me.DL6TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL5TFLrating
        '
        Me.DL5TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL5TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL5TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL5TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL5TFLrating.Location = New System.Drawing.Point(318, 377)
        Me.DL5TFLrating.Name = "DL5TFLrating"
        Me.DL5TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DL5TFLrating.TabIndex = 837
        Me.DL5TFLrating.Text = "70"
        Me.DL5TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL4TFLrating
        '
        Me.DL4TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL4TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL4TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL4TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL4TFLrating.Location = New System.Drawing.Point(318, 357)
        Me.DL4TFLrating.Name = "DL4TFLrating"
        Me.DL4TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DL4TFLrating.TabIndex = 836
        Me.DL4TFLrating.Text = "70"
        Me.DL4TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL3TFLrating
        '
        Me.DL3TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL3TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL3TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL3TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL3TFLrating.Location = New System.Drawing.Point(318, 337)
        Me.DL3TFLrating.Name = "DL3TFLrating"
        Me.DL3TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DL3TFLrating.TabIndex = 835
        Me.DL3TFLrating.Text = "70"
        Me.DL3TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL2TFLrating
        '
        Me.DL2TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL2TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL2TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL2TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL2TFLrating.Location = New System.Drawing.Point(318, 317)
        Me.DL2TFLrating.Name = "DL2TFLrating"
        Me.DL2TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DL2TFLrating.TabIndex = 834
        Me.DL2TFLrating.Text = "70"
        Me.DL2TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL1TFLrating
        '
        Me.DL1TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DL1TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL1TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL1TFLrating.ForeColor = System.Drawing.Color.White
        Me.DL1TFLrating.Location = New System.Drawing.Point(318, 297)
        Me.DL1TFLrating.Name = "DL1TFLrating"
        Me.DL1TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DL1TFLrating.TabIndex = 833
        Me.DL1TFLrating.Text = "70"
        Me.DL1TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL6INTrating
        '
        Me.DL6INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL6INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL6INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL6INTrating.ForeColor = System.Drawing.Color.White
        Me.DL6INTrating.Location = New System.Drawing.Point(264, 397)
        Me.DL6INTrating.Name = "DL6INTrating"
        Me.DL6INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DL6INTrating.TabIndex = 832
        Me.DL6INTrating.Text = "70"
        Me.DL6INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL5INTrating
        '
        Me.DL5INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL5INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL5INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL5INTrating.ForeColor = System.Drawing.Color.White
        Me.DL5INTrating.Location = New System.Drawing.Point(264, 377)
        Me.DL5INTrating.Name = "DL5INTrating"
        Me.DL5INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DL5INTrating.TabIndex = 831
        Me.DL5INTrating.Text = "70"
        Me.DL5INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL4INTrating
        '
        Me.DL4INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL4INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL4INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL4INTrating.ForeColor = System.Drawing.Color.White
        Me.DL4INTrating.Location = New System.Drawing.Point(264, 357)
        Me.DL4INTrating.Name = "DL4INTrating"
        Me.DL4INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DL4INTrating.TabIndex = 830
        Me.DL4INTrating.Text = "70"
        Me.DL4INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL3INTrating
        '
        Me.DL3INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL3INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL3INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL3INTrating.ForeColor = System.Drawing.Color.White
        Me.DL3INTrating.Location = New System.Drawing.Point(264, 337)
        Me.DL3INTrating.Name = "DL3INTrating"
        Me.DL3INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DL3INTrating.TabIndex = 829
        Me.DL3INTrating.Text = "70"
        Me.DL3INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL2INTrating
        '
        Me.DL2INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL2INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL2INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL2INTrating.ForeColor = System.Drawing.Color.White
        Me.DL2INTrating.Location = New System.Drawing.Point(264, 317)
        Me.DL2INTrating.Name = "DL2INTrating"
        Me.DL2INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DL2INTrating.TabIndex = 828
        Me.DL2INTrating.Text = "70"
        Me.DL2INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL1INTrating
        '
        Me.DL1INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DL1INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL1INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL1INTrating.ForeColor = System.Drawing.Color.White
        Me.DL1INTrating.Location = New System.Drawing.Point(264, 297)
        Me.DL1INTrating.Name = "DL1INTrating"
        Me.DL1INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DL1INTrating.TabIndex = 827
        Me.DL1INTrating.Text = "70"
        Me.DL1INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL6SKrating
        '
        Me.DL6SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL6SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL6SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL6SKrating.ForeColor = System.Drawing.Color.White
        Me.DL6SKrating.Location = New System.Drawing.Point(372, 397)
        Me.DL6SKrating.Name = "DL6SKrating"
        Me.DL6SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DL6SKrating.TabIndex = 826
        Me.DL6SKrating.Text = "70"
        Me.DL6SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL5SKrating
        '
        Me.DL5SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL5SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL5SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL5SKrating.ForeColor = System.Drawing.Color.White
        Me.DL5SKrating.Location = New System.Drawing.Point(372, 377)
        Me.DL5SKrating.Name = "DL5SKrating"
        Me.DL5SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DL5SKrating.TabIndex = 825
        Me.DL5SKrating.Text = "70"
        Me.DL5SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL4SKrating
        '
        Me.DL4SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL4SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL4SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL4SKrating.ForeColor = System.Drawing.Color.White
        Me.DL4SKrating.Location = New System.Drawing.Point(372, 357)
        Me.DL4SKrating.Name = "DL4SKrating"
        Me.DL4SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DL4SKrating.TabIndex = 824
        Me.DL4SKrating.Text = "70"
        Me.DL4SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL3SKrating
        '
        Me.DL3SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL3SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL3SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL3SKrating.ForeColor = System.Drawing.Color.White
        Me.DL3SKrating.Location = New System.Drawing.Point(372, 337)
        Me.DL3SKrating.Name = "DL3SKrating"
        Me.DL3SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DL3SKrating.TabIndex = 823
        Me.DL3SKrating.Text = "70"
        Me.DL3SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL2SKrating
        '
        Me.DL2SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL2SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL2SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL2SKrating.ForeColor = System.Drawing.Color.White
        Me.DL2SKrating.Location = New System.Drawing.Point(372, 317)
        Me.DL2SKrating.Name = "DL2SKrating"
        Me.DL2SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DL2SKrating.TabIndex = 822
        Me.DL2SKrating.Text = "70"
        Me.DL2SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL1SKrating
        '
        Me.DL1SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DL1SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DL1SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DL1SKrating.ForeColor = System.Drawing.Color.White
        Me.DL1SKrating.Location = New System.Drawing.Point(372, 297)
        Me.DL1SKrating.Name = "DL1SKrating"
        Me.DL1SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DL1SKrating.TabIndex = 821
        Me.DL1SKrating.Text = "70"
        Me.DL1SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB6TFLrating
        '
        Me.LB6TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB6TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB6TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB6TFLrating.Location = New System.Drawing.Point(318, 263)
        Me.LB6TFLrating.Name = "LB6TFLrating"
        Me.LB6TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.LB6TFLrating.TabIndex = 820
        Me.LB6TFLrating.Text = "70"
        Me.LB6TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB5TFLrating
        '
        Me.LB5TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB5TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB5TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB5TFLrating.Location = New System.Drawing.Point(318, 243)
        Me.LB5TFLrating.Name = "LB5TFLrating"
        Me.LB5TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.LB5TFLrating.TabIndex = 819
        Me.LB5TFLrating.Text = "70"
        Me.LB5TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB4TFLrating
        '
        Me.LB4TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB4TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB4TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB4TFLrating.Location = New System.Drawing.Point(318, 223)
        Me.LB4TFLrating.Name = "LB4TFLrating"
        Me.LB4TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.LB4TFLrating.TabIndex = 818
        Me.LB4TFLrating.Text = "70"
        Me.LB4TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB3TFLrating
        '
        Me.LB3TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB3TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB3TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB3TFLrating.Location = New System.Drawing.Point(318, 203)
        Me.LB3TFLrating.Name = "LB3TFLrating"
        Me.LB3TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.LB3TFLrating.TabIndex = 817
        Me.LB3TFLrating.Text = "70"
        Me.LB3TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB2TFLrating
        '
        Me.LB2TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB2TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB2TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB2TFLrating.Location = New System.Drawing.Point(318, 183)
        Me.LB2TFLrating.Name = "LB2TFLrating"
        Me.LB2TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.LB2TFLrating.TabIndex = 816
        Me.LB2TFLrating.Text = "70"
        Me.LB2TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB1TFLrating
        '
        Me.LB1TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.LB1TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB1TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1TFLrating.ForeColor = System.Drawing.Color.White
        Me.LB1TFLrating.Location = New System.Drawing.Point(318, 163)
        Me.LB1TFLrating.Name = "LB1TFLrating"
        Me.LB1TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.LB1TFLrating.TabIndex = 815
        Me.LB1TFLrating.Text = "70"
        Me.LB1TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB6INTrating
        '
        Me.LB6INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB6INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB6INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6INTrating.ForeColor = System.Drawing.Color.White
        Me.LB6INTrating.Location = New System.Drawing.Point(264, 263)
        Me.LB6INTrating.Name = "LB6INTrating"
        Me.LB6INTrating.Size = New System.Drawing.Size(26, 20)
        Me.LB6INTrating.TabIndex = 814
        Me.LB6INTrating.Text = "70"
        Me.LB6INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB5INTrating
        '
        Me.LB5INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB5INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB5INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5INTrating.ForeColor = System.Drawing.Color.White
        Me.LB5INTrating.Location = New System.Drawing.Point(264, 243)
        Me.LB5INTrating.Name = "LB5INTrating"
        Me.LB5INTrating.Size = New System.Drawing.Size(26, 20)
        Me.LB5INTrating.TabIndex = 813
        Me.LB5INTrating.Text = "70"
        Me.LB5INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB4INTrating
        '
        Me.LB4INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB4INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB4INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4INTrating.ForeColor = System.Drawing.Color.White
        Me.LB4INTrating.Location = New System.Drawing.Point(264, 223)
        Me.LB4INTrating.Name = "LB4INTrating"
        Me.LB4INTrating.Size = New System.Drawing.Size(26, 20)
        Me.LB4INTrating.TabIndex = 812
        Me.LB4INTrating.Text = "70"
        Me.LB4INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB3INTrating
        '
        Me.LB3INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB3INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB3INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3INTrating.ForeColor = System.Drawing.Color.White
        Me.LB3INTrating.Location = New System.Drawing.Point(264, 203)
        Me.LB3INTrating.Name = "LB3INTrating"
        Me.LB3INTrating.Size = New System.Drawing.Size(26, 20)
        Me.LB3INTrating.TabIndex = 811
        Me.LB3INTrating.Text = "70"
        Me.LB3INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB2INTrating
        '
        Me.LB2INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB2INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB2INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2INTrating.ForeColor = System.Drawing.Color.White
        Me.LB2INTrating.Location = New System.Drawing.Point(264, 183)
        Me.LB2INTrating.Name = "LB2INTrating"
        Me.LB2INTrating.Size = New System.Drawing.Size(26, 20)
        Me.LB2INTrating.TabIndex = 810
        Me.LB2INTrating.Text = "70"
        Me.LB2INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB1INTrating
        '
        Me.LB1INTrating.BackColor = System.Drawing.Color.Crimson
        Me.LB1INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB1INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1INTrating.ForeColor = System.Drawing.Color.White
        Me.LB1INTrating.Location = New System.Drawing.Point(264, 163)
        Me.LB1INTrating.Name = "LB1INTrating"
        Me.LB1INTrating.Size = New System.Drawing.Size(26, 20)
        Me.LB1INTrating.TabIndex = 809
        Me.LB1INTrating.Text = "70"
        Me.LB1INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB6SKrating
        '
        Me.LB6SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB6SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB6SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB6SKrating.ForeColor = System.Drawing.Color.White
        Me.LB6SKrating.Location = New System.Drawing.Point(372, 263)
        Me.LB6SKrating.Name = "LB6SKrating"
        Me.LB6SKrating.Size = New System.Drawing.Size(26, 20)
        Me.LB6SKrating.TabIndex = 808
        Me.LB6SKrating.Text = "70"
        Me.LB6SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB5SKrating
        '
        Me.LB5SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB5SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB5SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB5SKrating.ForeColor = System.Drawing.Color.White
        Me.LB5SKrating.Location = New System.Drawing.Point(372, 243)
        Me.LB5SKrating.Name = "LB5SKrating"
        Me.LB5SKrating.Size = New System.Drawing.Size(26, 20)
        Me.LB5SKrating.TabIndex = 807
        Me.LB5SKrating.Text = "70"
        Me.LB5SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB4SKrating
        '
        Me.LB4SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB4SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB4SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB4SKrating.ForeColor = System.Drawing.Color.White
        Me.LB4SKrating.Location = New System.Drawing.Point(372, 223)
        Me.LB4SKrating.Name = "LB4SKrating"
        Me.LB4SKrating.Size = New System.Drawing.Size(26, 20)
        Me.LB4SKrating.TabIndex = 806
        Me.LB4SKrating.Text = "70"
        Me.LB4SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB3SKrating
        '
        Me.LB3SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB3SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB3SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB3SKrating.ForeColor = System.Drawing.Color.White
        Me.LB3SKrating.Location = New System.Drawing.Point(372, 203)
        Me.LB3SKrating.Name = "LB3SKrating"
        Me.LB3SKrating.Size = New System.Drawing.Size(26, 20)
        Me.LB3SKrating.TabIndex = 805
        Me.LB3SKrating.Text = "70"
        Me.LB3SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB2SKrating
        '
        Me.LB2SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB2SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB2SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB2SKrating.ForeColor = System.Drawing.Color.White
        Me.LB2SKrating.Location = New System.Drawing.Point(372, 183)
        Me.LB2SKrating.Name = "LB2SKrating"
        Me.LB2SKrating.Size = New System.Drawing.Size(26, 20)
        Me.LB2SKrating.TabIndex = 804
        Me.LB2SKrating.Text = "70"
        Me.LB2SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB1SKrating
        '
        Me.LB1SKrating.BackColor = System.Drawing.Color.Crimson
        Me.LB1SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LB1SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB1SKrating.ForeColor = System.Drawing.Color.White
        Me.LB1SKrating.Location = New System.Drawing.Point(372, 163)
        Me.LB1SKrating.Name = "LB1SKrating"
        Me.LB1SKrating.Size = New System.Drawing.Size(26, 20)
        Me.LB1SKrating.TabIndex = 803
        Me.LB1SKrating.Text = "70"
        Me.LB1SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DL6gp
        '
        Me.DL6gp.Location = New System.Drawing.Point(183, 397)
        Me.DL6gp.Name = "DL6gp"
        Me.DL6gp.Size = New System.Drawing.Size(23, 20)
        Me.DL6gp.TabIndex = 442
        Me.DL6gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL5gp
        '
        Me.DL5gp.Location = New System.Drawing.Point(183, 377)
        Me.DL5gp.Name = "DL5gp"
        Me.DL5gp.Size = New System.Drawing.Size(23, 20)
        Me.DL5gp.TabIndex = 435
        Me.DL5gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label216.Location = New System.Drawing.Point(185, 284)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(20, 12)
        Me.Label216.TabIndex = 800
        Me.Label216.Text = "GP"
        '
        'DL2gp
        '
        Me.DL2gp.Location = New System.Drawing.Point(183, 317)
        Me.DL2gp.Name = "DL2gp"
        Me.DL2gp.Size = New System.Drawing.Size(23, 20)
        Me.DL2gp.TabIndex = 411
        Me.DL2gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL3gp
        '
        Me.DL3gp.Location = New System.Drawing.Point(183, 337)
        Me.DL3gp.Name = "DL3gp"
        Me.DL3gp.Size = New System.Drawing.Size(23, 20)
        Me.DL3gp.TabIndex = 419
        Me.DL3gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4gp
        '
        Me.DL4gp.Location = New System.Drawing.Point(183, 357)
        Me.DL4gp.Name = "DL4gp"
        Me.DL4gp.Size = New System.Drawing.Size(23, 20)
        Me.DL4gp.TabIndex = 427
        Me.DL4gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL1gp
        '
        Me.DL1gp.Location = New System.Drawing.Point(183, 297)
        Me.DL1gp.Name = "DL1gp"
        Me.DL1gp.Size = New System.Drawing.Size(23, 20)
        Me.DL1gp.TabIndex = 403
        Me.DL1gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB6gp
        '
        Me.LB6gp.Location = New System.Drawing.Point(183, 263)
        Me.LB6gp.Name = "LB6gp"
        Me.LB6gp.Size = New System.Drawing.Size(23, 20)
        Me.LB6gp.TabIndex = 395
        Me.LB6gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB5gp
        '
        Me.LB5gp.Location = New System.Drawing.Point(183, 243)
        Me.LB5gp.Name = "LB5gp"
        Me.LB5gp.Size = New System.Drawing.Size(23, 20)
        Me.LB5gp.TabIndex = 387
        Me.LB5gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label215.Location = New System.Drawing.Point(185, 151)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(20, 12)
        Me.Label215.TabIndex = 793
        Me.Label215.Text = "GP"
        '
        'LB2gp
        '
        Me.LB2gp.Location = New System.Drawing.Point(183, 183)
        Me.LB2gp.Name = "LB2gp"
        Me.LB2gp.Size = New System.Drawing.Size(23, 20)
        Me.LB2gp.TabIndex = 363
        Me.LB2gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3gp
        '
        Me.LB3gp.Location = New System.Drawing.Point(183, 203)
        Me.LB3gp.Name = "LB3gp"
        Me.LB3gp.Size = New System.Drawing.Size(23, 20)
        Me.LB3gp.TabIndex = 371
        Me.LB3gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4gp
        '
        Me.LB4gp.Location = New System.Drawing.Point(183, 223)
        Me.LB4gp.Name = "LB4gp"
        Me.LB4gp.Size = New System.Drawing.Size(23, 20)
        Me.LB4gp.TabIndex = 379
        Me.LB4gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB1gp
        '
        Me.LB1gp.Location = New System.Drawing.Point(183, 163)
        Me.LB1gp.Name = "LB1gp"
        Me.LB1gp.Size = New System.Drawing.Size(23, 20)
        Me.LB1gp.TabIndex = 355
        Me.LB1gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6gp
        '
        Me.DB6gp.Location = New System.Drawing.Point(183, 129)
        Me.DB6gp.Name = "DB6gp"
        Me.DB6gp.Size = New System.Drawing.Size(23, 20)
        Me.DB6gp.TabIndex = 343
        Me.DB6gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5gp
        '
        Me.DB5gp.Location = New System.Drawing.Point(183, 109)
        Me.DB5gp.Name = "DB5gp"
        Me.DB5gp.Size = New System.Drawing.Size(23, 20)
        Me.DB5gp.TabIndex = 331
        Me.DB5gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label214.Location = New System.Drawing.Point(185, 16)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(20, 12)
        Me.Label214.TabIndex = 786
        Me.Label214.Text = "GP"
        '
        'DB2gp
        '
        Me.DB2gp.Location = New System.Drawing.Point(183, 49)
        Me.DB2gp.Name = "DB2gp"
        Me.DB2gp.Size = New System.Drawing.Size(23, 20)
        Me.DB2gp.TabIndex = 295
        Me.DB2gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3gp
        '
        Me.DB3gp.Location = New System.Drawing.Point(183, 69)
        Me.DB3gp.Name = "DB3gp"
        Me.DB3gp.Size = New System.Drawing.Size(23, 20)
        Me.DB3gp.TabIndex = 307
        Me.DB3gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4gp
        '
        Me.DB4gp.Location = New System.Drawing.Point(183, 89)
        Me.DB4gp.Name = "DB4gp"
        Me.DB4gp.Size = New System.Drawing.Size(23, 20)
        Me.DB4gp.TabIndex = 319
        Me.DB4gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1gp
        '
        Me.DB1gp.Location = New System.Drawing.Point(183, 29)
        Me.DB1gp.Name = "DB1gp"
        Me.DB1gp.Size = New System.Drawing.Size(23, 20)
        Me.DB1gp.TabIndex = 283
        Me.DB1gp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6TFLrating
        '
        Me.DB6TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB6TFLrating.Location = New System.Drawing.Point(318, 129)
        Me.DB6TFLrating.Name = "DB6TFLrating"
        Me.DB6TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DB6TFLrating.TabIndex = 781
        Me.DB6TFLrating.Text = "70"
        Me.DB6TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB5TFLrating
        '
        Me.DB5TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB5TFLrating.Location = New System.Drawing.Point(318, 109)
        Me.DB5TFLrating.Name = "DB5TFLrating"
        Me.DB5TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DB5TFLrating.TabIndex = 780
        Me.DB5TFLrating.Text = "70"
        Me.DB5TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB4TFLrating
        '
        Me.DB4TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB4TFLrating.Location = New System.Drawing.Point(318, 89)
        Me.DB4TFLrating.Name = "DB4TFLrating"
        Me.DB4TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DB4TFLrating.TabIndex = 779
        Me.DB4TFLrating.Text = "70"
        Me.DB4TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB3TFLrating
        '
        Me.DB3TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB3TFLrating.Location = New System.Drawing.Point(318, 69)
        Me.DB3TFLrating.Name = "DB3TFLrating"
        Me.DB3TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DB3TFLrating.TabIndex = 778
        Me.DB3TFLrating.Text = "70"
        Me.DB3TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB2TFLrating
        '
        Me.DB2TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB2TFLrating.Location = New System.Drawing.Point(318, 49)
        Me.DB2TFLrating.Name = "DB2TFLrating"
        Me.DB2TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DB2TFLrating.TabIndex = 777
        Me.DB2TFLrating.Text = "70"
        Me.DB2TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB1TFLrating
        '
        Me.DB1TFLrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1TFLrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1TFLrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1TFLrating.ForeColor = System.Drawing.Color.White
        Me.DB1TFLrating.Location = New System.Drawing.Point(318, 29)
        Me.DB1TFLrating.Name = "DB1TFLrating"
        Me.DB1TFLrating.Size = New System.Drawing.Size(26, 20)
        Me.DB1TFLrating.TabIndex = 776
        Me.DB1TFLrating.Text = "70"
        Me.DB1TFLrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB6INTrating
        '
        Me.DB6INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6INTrating.ForeColor = System.Drawing.Color.White
        Me.DB6INTrating.Location = New System.Drawing.Point(264, 129)
        Me.DB6INTrating.Name = "DB6INTrating"
        Me.DB6INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DB6INTrating.TabIndex = 775
        Me.DB6INTrating.Text = "70"
        Me.DB6INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB5INTrating
        '
        Me.DB5INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5INTrating.ForeColor = System.Drawing.Color.White
        Me.DB5INTrating.Location = New System.Drawing.Point(264, 109)
        Me.DB5INTrating.Name = "DB5INTrating"
        Me.DB5INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DB5INTrating.TabIndex = 774
        Me.DB5INTrating.Text = "70"
        Me.DB5INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB4INTrating
        '
        Me.DB4INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4INTrating.ForeColor = System.Drawing.Color.White
        Me.DB4INTrating.Location = New System.Drawing.Point(264, 89)
        Me.DB4INTrating.Name = "DB4INTrating"
        Me.DB4INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DB4INTrating.TabIndex = 773
        Me.DB4INTrating.Text = "70"
        Me.DB4INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB3INTrating
        '
        Me.DB3INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3INTrating.ForeColor = System.Drawing.Color.White
        Me.DB3INTrating.Location = New System.Drawing.Point(264, 69)
        Me.DB3INTrating.Name = "DB3INTrating"
        Me.DB3INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DB3INTrating.TabIndex = 772
        Me.DB3INTrating.Text = "70"
        Me.DB3INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB2INTrating
        '
        Me.DB2INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2INTrating.ForeColor = System.Drawing.Color.White
        Me.DB2INTrating.Location = New System.Drawing.Point(264, 49)
        Me.DB2INTrating.Name = "DB2INTrating"
        Me.DB2INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DB2INTrating.TabIndex = 771
        Me.DB2INTrating.Text = "70"
        Me.DB2INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB1INTrating
        '
        Me.DB1INTrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1INTrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1INTrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1INTrating.ForeColor = System.Drawing.Color.White
        Me.DB1INTrating.Location = New System.Drawing.Point(264, 29)
        Me.DB1INTrating.Name = "DB1INTrating"
        Me.DB1INTrating.Size = New System.Drawing.Size(26, 20)
        Me.DB1INTrating.TabIndex = 770
        Me.DB1INTrating.Text = "70"
        Me.DB1INTrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB6SKrating
        '
        Me.DB6SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB6SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB6SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB6SKrating.ForeColor = System.Drawing.Color.White
        Me.DB6SKrating.Location = New System.Drawing.Point(372, 129)
        Me.DB6SKrating.Name = "DB6SKrating"
        Me.DB6SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DB6SKrating.TabIndex = 769
        Me.DB6SKrating.Text = "70"
        Me.DB6SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB5SKrating
        '
        Me.DB5SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB5SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB5SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB5SKrating.ForeColor = System.Drawing.Color.White
        Me.DB5SKrating.Location = New System.Drawing.Point(372, 109)
        Me.DB5SKrating.Name = "DB5SKrating"
        Me.DB5SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DB5SKrating.TabIndex = 768
        Me.DB5SKrating.Text = "70"
        Me.DB5SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB4SKrating
        '
        Me.DB4SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB4SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB4SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB4SKrating.ForeColor = System.Drawing.Color.White
        Me.DB4SKrating.Location = New System.Drawing.Point(372, 89)
        Me.DB4SKrating.Name = "DB4SKrating"
        Me.DB4SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DB4SKrating.TabIndex = 767
        Me.DB4SKrating.Text = "70"
        Me.DB4SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB3SKrating
        '
        Me.DB3SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB3SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB3SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB3SKrating.ForeColor = System.Drawing.Color.White
        Me.DB3SKrating.Location = New System.Drawing.Point(372, 69)
        Me.DB3SKrating.Name = "DB3SKrating"
        Me.DB3SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DB3SKrating.TabIndex = 766
        Me.DB3SKrating.Text = "70"
        Me.DB3SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB2SKrating
        '
        Me.DB2SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB2SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB2SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB2SKrating.ForeColor = System.Drawing.Color.White
        Me.DB2SKrating.Location = New System.Drawing.Point(372, 49)
        Me.DB2SKrating.Name = "DB2SKrating"
        Me.DB2SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DB2SKrating.TabIndex = 765
        Me.DB2SKrating.Text = "70"
        Me.DB2SKrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DB1SKrating
        '
        Me.DB1SKrating.BackColor = System.Drawing.Color.Crimson
        Me.DB1SKrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DB1SKrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DB1SKrating.ForeColor = System.Drawing.Color.White
        Me.DB1SKrating.Location = New System.Drawing.Point(372, 29)
        Me.DB1SKrating.Name = "DB1SKrating"
        Me.DB1SKrating.Size = New System.Drawing.Size(26, 20)
        Me.DB1SKrating.TabIndex = 764
    End Sub
End Class
