Partial Class TeamCreator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.DL6name.Size = New System.Drawing.Size(205, 22)
        Me.DL6name.TabIndex = 160
        '
        'DL6tkl
        '
        Me.DL6tkl.Location = New System.Drawing.Point(279, 489)
        Me.DL6tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL6tkl.Name = "DL6tkl"
        Me.DL6tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL6tkl.TabIndex = 162
        Me.DL6tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6pr
        '
        Me.DB6pr.Location = New System.Drawing.Point(651, 159)
        Me.DB6pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6pr.Name = "DB6pr"
        Me.DB6pr.Size = New System.Drawing.Size(25, 22)
        Me.DB6pr.TabIndex = 68
        Me.DB6pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6pryds
        '
        Me.DB6pryds.Location = New System.Drawing.Point(677, 159)
        Me.DB6pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6pryds.Name = "DB6pryds"
        Me.DB6pryds.Size = New System.Drawing.Size(44, 22)
        Me.DB6pryds.TabIndex = 69
        Me.DB6pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6kr
        '
        Me.DB6kr.Location = New System.Drawing.Point(537, 159)
        Me.DB6kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6kr.Name = "DB6kr"
        Me.DB6kr.Size = New System.Drawing.Size(25, 22)
        Me.DB6kr.TabIndex = 66
        Me.DB6kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6kryds
        '
        Me.DB6kryds.Location = New System.Drawing.Point(564, 159)
        Me.DB6kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6kryds.Name = "DB6kryds"
        Me.DB6kryds.Size = New System.Drawing.Size(44, 22)
        Me.DB6kryds.TabIndex = 67
        Me.DB6kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5pr
        '
        Me.DB5pr.Location = New System.Drawing.Point(651, 134)
        Me.DB5pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5pr.Name = "DB5pr"
        Me.DB5pr.Size = New System.Drawing.Size(25, 22)
        Me.DB5pr.TabIndex = 56
        Me.DB5pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5pryds
        '
        Me.DB5pryds.Location = New System.Drawing.Point(677, 134)
        Me.DB5pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5pryds.Name = "DB5pryds"
        Me.DB5pryds.Size = New System.Drawing.Size(44, 22)
        Me.DB5pryds.TabIndex = 57
        Me.DB5pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5kr
        '
        Me.DB5kr.Location = New System.Drawing.Point(537, 134)
        Me.DB5kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5kr.Name = "DB5kr"
        Me.DB5kr.Size = New System.Drawing.Size(25, 22)
        Me.DB5kr.TabIndex = 54
        Me.DB5kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5kryds
        '
        Me.DB5kryds.Location = New System.Drawing.Point(564, 134)
        Me.DB5kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5kryds.Name = "DB5kryds"
        Me.DB5kryds.Size = New System.Drawing.Size(44, 22)
        Me.DB5kryds.TabIndex = 55
        Me.DB5kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6notes
        '
        Me.DB6notes.Location = New System.Drawing.Point(763, 159)
        Me.DB6notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6notes.Name = "DB6notes"
        Me.DB6notes.Size = New System.Drawing.Size(220, 22)
        Me.DB6notes.TabIndex = 70
        '
        'DB5notes
        '
        Me.DB5notes.Location = New System.Drawing.Point(763, 134)
        Me.DB5notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5notes.Name = "DB5notes"
        Me.DB5notes.Size = New System.Drawing.Size(220, 22)
        Me.DB5notes.TabIndex = 58
        '
        'DB6sk
        '
        Me.DB6sk.Location = New System.Drawing.Point(465, 159)
        Me.DB6sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6sk.Name = "DB6sk"
        Me.DB6sk.Size = New System.Drawing.Size(29, 22)
        Me.DB6sk.TabIndex = 65
        Me.DB6sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5sk
        '
        Me.DB5sk.Location = New System.Drawing.Point(465, 134)
        Me.DB5sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5sk.Name = "DB5sk"
        Me.DB5sk.Size = New System.Drawing.Size(29, 22)
        Me.DB5sk.TabIndex = 53
        Me.DB5sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6int
        '
        Me.DB6int.Location = New System.Drawing.Point(393, 159)
        Me.DB6int.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6int.Name = "DB6int"
        Me.DB6int.Size = New System.Drawing.Size(29, 22)
        Me.DB6int.TabIndex = 64
        Me.DB6int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5int
        '
        Me.DB5int.Location = New System.Drawing.Point(393, 134)
        Me.DB5int.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5int.Name = "DB5int"
        Me.DB5int.Size = New System.Drawing.Size(29, 22)
        Me.DB5int.TabIndex = 52
        Me.DB5int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6tfl
        '
        Me.DB6tfl.Location = New System.Drawing.Point(321, 159)
        Me.DB6tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6tfl.Name = "DB6tfl"
        Me.DB6tfl.Size = New System.Drawing.Size(29, 22)
        Me.DB6tfl.TabIndex = 63
        Me.DB6tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5tfl
        '
        Me.DB5tfl.Location = New System.Drawing.Point(321, 134)
        Me.DB5tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5tfl.Name = "DB5tfl"
        Me.DB5tfl.Size = New System.Drawing.Size(29, 22)
        Me.DB5tfl.TabIndex = 51
        Me.DB5tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6tkl
        '
        Me.DB6tkl.Location = New System.Drawing.Point(279, 159)
        Me.DB6tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6tkl.Name = "DB6tkl"
        Me.DB6tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB6tkl.TabIndex = 62
        Me.DB6tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB6name
        '
        Me.DB6name.Location = New System.Drawing.Point(33, 159)
        Me.DB6name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB6name.Name = "DB6name"
        Me.DB6name.Size = New System.Drawing.Size(205, 22)
        Me.DB6name.TabIndex = 60
        '
        'DB5tkl
        '
        Me.DB5tkl.Location = New System.Drawing.Point(279, 134)
        Me.DB5tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5tkl.Name = "DB5tkl"
        Me.DB5tkl.Size = New System.Drawing.Size(36, 22)
        Me.DB5tkl.TabIndex = 50
        Me.DB5tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB5name
        '
        Me.DB5name.Location = New System.Drawing.Point(33, 134)
        Me.DB5name.Margin = New System.Windows.Forms.Padding(4)
        Me.DB5name.Name = "DB5name"
        Me.DB5name.Size = New System.Drawing.Size(205, 22)
        Me.DB5name.TabIndex = 48
        '
        'DB4pr
        '
        Me.DB4pr.Location = New System.Drawing.Point(651, 110)
        Me.DB4pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4pr.Name = "DB4pr"
        Me.DB4pr.Size = New System.Drawing.Size(25, 22)
        Me.DB4pr.TabIndex = 44
        Me.DB4pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4pryds
        '
        Me.DB4pryds.Location = New System.Drawing.Point(677, 110)
        Me.DB4pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4pryds.Name = "DB4pryds"
        Me.DB4pryds.Size = New System.Drawing.Size(44, 22)
        Me.DB4pryds.TabIndex = 45
        Me.DB4pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4kr
        '
        Me.DB4kr.Location = New System.Drawing.Point(537, 110)
        Me.DB4kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4kr.Name = "DB4kr"
        Me.DB4kr.Size = New System.Drawing.Size(25, 22)
        Me.DB4kr.TabIndex = 42
        Me.DB4kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4kryds
        '
        Me.DB4kryds.Location = New System.Drawing.Point(564, 110)
        Me.DB4kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4kryds.Name = "DB4kryds"
        Me.DB4kryds.Size = New System.Drawing.Size(44, 22)
        Me.DB4kryds.TabIndex = 43
        Me.DB4kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(685, 20)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(34, 15)
        Me.Label62.TabIndex = 575
        Me.Label62.Text = "YDS"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(652, 20)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(26, 15)
        Me.Label63.TabIndex = 574
        Me.Label63.Text = "PR"
        '
        'DB1pr
        '
        Me.DB1pr.Location = New System.Drawing.Point(651, 36)
        Me.DB1pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1pr.Name = "DB1pr"
        Me.DB1pr.Size = New System.Drawing.Size(25, 22)
        Me.DB1pr.TabIndex = 8
        Me.DB1pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1pryds
        '
        Me.DB1pryds.Location = New System.Drawing.Point(677, 36)
        Me.DB1pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1pryds.Name = "DB1pryds"
        Me.DB1pryds.Size = New System.Drawing.Size(44, 22)
        Me.DB1pryds.TabIndex = 9
        Me.DB1pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2pr
        '
        Me.DB2pr.Location = New System.Drawing.Point(651, 60)
        Me.DB2pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2pr.Name = "DB2pr"
        Me.DB2pr.Size = New System.Drawing.Size(25, 22)
        Me.DB2pr.TabIndex = 20
        Me.DB2pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2pryds
        '
        Me.DB2pryds.Location = New System.Drawing.Point(677, 60)
        Me.DB2pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2pryds.Name = "DB2pryds"
        Me.DB2pryds.Size = New System.Drawing.Size(44, 22)
        Me.DB2pryds.TabIndex = 21
        Me.DB2pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3pr
        '
        Me.DB3pr.Location = New System.Drawing.Point(651, 85)
        Me.DB3pr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3pr.Name = "DB3pr"
        Me.DB3pr.Size = New System.Drawing.Size(25, 22)
        Me.DB3pr.TabIndex = 32
        Me.DB3pr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3pryds
        '
        Me.DB3pryds.Location = New System.Drawing.Point(677, 85)
        Me.DB3pryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3pryds.Name = "DB3pryds"
        Me.DB3pryds.Size = New System.Drawing.Size(44, 22)
        Me.DB3pryds.TabIndex = 33
        Me.DB3pryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(571, 20)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(34, 15)
        Me.Label75.TabIndex = 567
        Me.Label75.Text = "YDS"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(539, 20)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(26, 15)
        Me.Label79.TabIndex = 566
        Me.Label79.Text = "KR"
        '
        'DB1kr
        '
        Me.DB1kr.Location = New System.Drawing.Point(537, 36)
        Me.DB1kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1kr.Name = "DB1kr"
        Me.DB1kr.Size = New System.Drawing.Size(25, 22)
        Me.DB1kr.TabIndex = 6
        Me.DB1kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1kryds
        '
        Me.DB1kryds.Location = New System.Drawing.Point(564, 36)
        Me.DB1kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1kryds.Name = "DB1kryds"
        Me.DB1kryds.Size = New System.Drawing.Size(44, 22)
        Me.DB1kryds.TabIndex = 7
        Me.DB1kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2kr
        '
        Me.DB2kr.Location = New System.Drawing.Point(537, 60)
        Me.DB2kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2kr.Name = "DB2kr"
        Me.DB2kr.Size = New System.Drawing.Size(25, 22)
        Me.DB2kr.TabIndex = 18
        Me.DB2kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2kryds
        '
        Me.DB2kryds.Location = New System.Drawing.Point(564, 60)
        Me.DB2kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2kryds.Name = "DB2kryds"
        Me.DB2kryds.Size = New System.Drawing.Size(44, 22)
        Me.DB2kryds.TabIndex = 19
        Me.DB2kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3kr
        '
        Me.DB3kr.Location = New System.Drawing.Point(537, 85)
        Me.DB3kr.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3kr.Name = "DB3kr"
        Me.DB3kr.Size = New System.Drawing.Size(25, 22)
        Me.DB3kr.TabIndex = 30
        Me.DB3kr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3kryds
        '
        Me.DB3kryds.Location = New System.Drawing.Point(564, 85)
        Me.DB3kryds.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3kryds.Name = "DB3kryds"
        Me.DB3kryds.Size = New System.Drawing.Size(44, 22)
        Me.DB3kryds.TabIndex = 31
        Me.DB3kryds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label117.Location = New System.Drawing.Point(32, 1)
        Me.Label117.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(686, 17)
        Me.Label117.TabIndex = 423
        Me.Label117.Text = "Round sacks and TFLs up to next whole number in event of a half (e.g. 3.5 sacks w" & _
    "ould be 4)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(559, 348)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(139, 15)
        Me.Label74.TabIndex = 174
        Me.Label74.Text = "Notes for Mouseover"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(559, 185)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(139, 15)
        Me.Label73.TabIndex = 173
        Me.Label73.Text = "Notes for Mouseover"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(800, 20)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(139, 15)
        Me.Label72.TabIndex = 172
        Me.Label72.Text = "Notes for Mouseover"
        '
        'DL1notes
        '
        Me.DL1notes.Location = New System.Drawing.Point(537, 366)
        Me.DL1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1notes.Name = "DL1notes"
        Me.DL1notes.Size = New System.Drawing.Size(220, 22)
        Me.DL1notes.TabIndex = 126
        '
        'DL4notes
        '
        Me.DL4notes.Location = New System.Drawing.Point(537, 439)
        Me.DL4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4notes.Name = "DL4notes"
        Me.DL4notes.Size = New System.Drawing.Size(220, 22)
        Me.DL4notes.TabIndex = 150
        '
        'DL2notes
        '
        Me.DL2notes.Location = New System.Drawing.Point(537, 390)
        Me.DL2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2notes.Name = "DL2notes"
        Me.DL2notes.Size = New System.Drawing.Size(220, 22)
        Me.DL2notes.TabIndex = 134
        '
        'DL3notes
        '
        Me.DL3notes.Location = New System.Drawing.Point(537, 415)
        Me.DL3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3notes.Name = "DL3notes"
        Me.DL3notes.Size = New System.Drawing.Size(220, 22)
        Me.DL3notes.TabIndex = 142
        '
        'LB1notes
        '
        Me.LB1notes.Location = New System.Drawing.Point(537, 201)
        Me.LB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1notes.Name = "LB1notes"
        Me.LB1notes.Size = New System.Drawing.Size(220, 22)
        Me.LB1notes.TabIndex = 78
        '
        'LB4notes
        '
        Me.LB4notes.Location = New System.Drawing.Point(537, 274)
        Me.LB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4notes.Name = "LB4notes"
        Me.LB4notes.Size = New System.Drawing.Size(220, 22)
        Me.LB4notes.TabIndex = 102
        '
        'LB2notes
        '
        Me.LB2notes.Location = New System.Drawing.Point(537, 225)
        Me.LB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2notes.Name = "LB2notes"
        Me.LB2notes.Size = New System.Drawing.Size(220, 22)
        Me.LB2notes.TabIndex = 86
        '
        'LB3notes
        '
        Me.LB3notes.Location = New System.Drawing.Point(537, 250)
        Me.LB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3notes.Name = "LB3notes"
        Me.LB3notes.Size = New System.Drawing.Size(220, 22)
        Me.LB3notes.TabIndex = 94
        '
        'DB1notes
        '
        Me.DB1notes.Location = New System.Drawing.Point(763, 36)
        Me.DB1notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1notes.Name = "DB1notes"
        Me.DB1notes.Size = New System.Drawing.Size(220, 22)
        Me.DB1notes.TabIndex = 10
        '
        'DB4notes
        '
        Me.DB4notes.Location = New System.Drawing.Point(763, 110)
        Me.DB4notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4notes.Name = "DB4notes"
        Me.DB4notes.Size = New System.Drawing.Size(220, 22)
        Me.DB4notes.TabIndex = 46
        '
        'DB2notes
        '
        Me.DB2notes.Location = New System.Drawing.Point(763, 60)
        Me.DB2notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2notes.Name = "DB2notes"
        Me.DB2notes.Size = New System.Drawing.Size(220, 22)
        Me.DB2notes.TabIndex = 22
        '
        'DB3notes
        '
        Me.DB3notes.Location = New System.Drawing.Point(763, 85)
        Me.DB3notes.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3notes.Name = "DB3notes"
        Me.DB3notes.Size = New System.Drawing.Size(220, 22)
        Me.DB3notes.TabIndex = 34
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(468, 348)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(25, 15)
        Me.Label68.TabIndex = 159
        Me.Label68.Text = "SK"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(393, 348)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(29, 15)
        Me.Label69.TabIndex = 158
        Me.Label69.Text = "INT"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(321, 348)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(31, 15)
        Me.Label70.TabIndex = 157
        Me.Label70.Text = "TFL"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(284, 348)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 15)
        Me.Label71.TabIndex = 156
        Me.Label71.Text = "TKL"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(468, 185)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(25, 15)
        Me.Label64.TabIndex = 155
        Me.Label64.Text = "SK"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(395, 185)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(29, 15)
        Me.Label65.TabIndex = 154
        Me.Label65.Text = "INT"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(321, 185)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(31, 15)
        Me.Label66.TabIndex = 153
        Me.Label66.Text = "TFL"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(284, 185)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 15)
        Me.Label67.TabIndex = 152
        Me.Label67.Text = "TKL"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(468, 20)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(25, 15)
        Me.Label61.TabIndex = 149
        Me.Label61.Text = "SK"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(395, 20)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 15)
        Me.Label60.TabIndex = 148
        Me.Label60.Text = "INT"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(324, 20)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(31, 15)
        Me.Label59.TabIndex = 147
        Me.Label59.Text = "TFL"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(281, 20)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 15)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "TKL"
        '
        'DL3sk
        '
        Me.DL3sk.Location = New System.Drawing.Point(465, 415)
        Me.DL3sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3sk.Name = "DL3sk"
        Me.DL3sk.Size = New System.Drawing.Size(29, 22)
        Me.DL3sk.TabIndex = 141
        Me.DL3sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4sk
        '
        Me.DL4sk.Location = New System.Drawing.Point(465, 439)
        Me.DL4sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4sk.Name = "DL4sk"
        Me.DL4sk.Size = New System.Drawing.Size(29, 22)
        Me.DL4sk.TabIndex = 149
        Me.DL4sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB2sk
        '
        Me.LB2sk.Location = New System.Drawing.Point(465, 225)
        Me.LB2sk.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2sk.Name = "LB2sk"
        Me.LB2sk.Size = New System.Drawing.Size(29, 22)
        Me.LB2sk.TabIndex = 85
        Me.LB2sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3sk
        '
        Me.LB3sk.Location = New System.Drawing.Point(465, 250)
        Me.LB3sk.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3sk.Name = "LB3sk"
        Me.LB3sk.Size = New System.Drawing.Size(29, 22)
        Me.LB3sk.TabIndex = 93
        Me.LB3sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4sk
        '
        Me.LB4sk.Location = New System.Drawing.Point(465, 274)
        Me.LB4sk.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4sk.Name = "LB4sk"
        Me.LB4sk.Size = New System.Drawing.Size(29, 22)
        Me.LB4sk.TabIndex = 101
        Me.LB4sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL1sk
        '
        Me.DL1sk.Location = New System.Drawing.Point(465, 366)
        Me.DL1sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1sk.Name = "DL1sk"
        Me.DL1sk.Size = New System.Drawing.Size(29, 22)
        Me.DL1sk.TabIndex = 125
        Me.DL1sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL2sk
        '
        Me.DL2sk.Location = New System.Drawing.Point(465, 390)
        Me.DL2sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2sk.Name = "DL2sk"
        Me.DL2sk.Size = New System.Drawing.Size(29, 22)
        Me.DL2sk.TabIndex = 133
        Me.DL2sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB1sk
        '
        Me.LB1sk.Location = New System.Drawing.Point(465, 201)
        Me.LB1sk.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1sk.Name = "LB1sk"
        Me.LB1sk.Size = New System.Drawing.Size(29, 22)
        Me.LB1sk.TabIndex = 77
        Me.LB1sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1sk
        '
        Me.DB1sk.Location = New System.Drawing.Point(465, 36)
        Me.DB1sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1sk.Name = "DB1sk"
        Me.DB1sk.Size = New System.Drawing.Size(29, 22)
        Me.DB1sk.TabIndex = 5
        Me.DB1sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4sk
        '
        Me.DB4sk.Location = New System.Drawing.Point(465, 110)
        Me.DB4sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4sk.Name = "DB4sk"
        Me.DB4sk.Size = New System.Drawing.Size(29, 22)
        Me.DB4sk.TabIndex = 41
        Me.DB4sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2sk
        '
        Me.DB2sk.Location = New System.Drawing.Point(465, 60)
        Me.DB2sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2sk.Name = "DB2sk"
        Me.DB2sk.Size = New System.Drawing.Size(29, 22)
        Me.DB2sk.TabIndex = 17
        Me.DB2sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3sk
        '
        Me.DB3sk.Location = New System.Drawing.Point(465, 85)
        Me.DB3sk.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3sk.Name = "DB3sk"
        Me.DB3sk.Size = New System.Drawing.Size(29, 22)
        Me.DB3sk.TabIndex = 29
        Me.DB3sk.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL3int
        '
        Me.DL3int.Location = New System.Drawing.Point(393, 415)
        Me.DL3int.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3int.Name = "DL3int"
        Me.DL3int.Size = New System.Drawing.Size(29, 22)
        Me.DL3int.TabIndex = 140
        Me.DL3int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4int
        '
        Me.DL4int.Location = New System.Drawing.Point(393, 439)
        Me.DL4int.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4int.Name = "DL4int"
        Me.DL4int.Size = New System.Drawing.Size(29, 22)
        Me.DL4int.TabIndex = 148
        Me.DL4int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB2int
        '
        Me.LB2int.Location = New System.Drawing.Point(393, 225)
        Me.LB2int.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2int.Name = "LB2int"
        Me.LB2int.Size = New System.Drawing.Size(29, 22)
        Me.LB2int.TabIndex = 84
        Me.LB2int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3int
        '
        Me.LB3int.Location = New System.Drawing.Point(393, 250)
        Me.LB3int.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3int.Name = "LB3int"
        Me.LB3int.Size = New System.Drawing.Size(29, 22)
        Me.LB3int.TabIndex = 92
        Me.LB3int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4int
        '
        Me.LB4int.Location = New System.Drawing.Point(393, 274)
        Me.LB4int.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4int.Name = "LB4int"
        Me.LB4int.Size = New System.Drawing.Size(29, 22)
        Me.LB4int.TabIndex = 100
        Me.LB4int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL1int
        '
        Me.DL1int.Location = New System.Drawing.Point(393, 366)
        Me.DL1int.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1int.Name = "DL1int"
        Me.DL1int.Size = New System.Drawing.Size(29, 22)
        Me.DL1int.TabIndex = 124
        Me.DL1int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL2int
        '
        Me.DL2int.Location = New System.Drawing.Point(393, 390)
        Me.DL2int.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2int.Name = "DL2int"
        Me.DL2int.Size = New System.Drawing.Size(29, 22)
        Me.DL2int.TabIndex = 132
        Me.DL2int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB1int
        '
        Me.LB1int.Location = New System.Drawing.Point(393, 201)
        Me.LB1int.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1int.Name = "LB1int"
        Me.LB1int.Size = New System.Drawing.Size(29, 22)
        Me.LB1int.TabIndex = 76
        Me.LB1int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1int
        '
        Me.DB1int.Location = New System.Drawing.Point(393, 36)
        Me.DB1int.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1int.Name = "DB1int"
        Me.DB1int.Size = New System.Drawing.Size(29, 22)
        Me.DB1int.TabIndex = 4
        Me.DB1int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4int
        '
        Me.DB4int.Location = New System.Drawing.Point(393, 110)
        Me.DB4int.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4int.Name = "DB4int"
        Me.DB4int.Size = New System.Drawing.Size(29, 22)
        Me.DB4int.TabIndex = 40
        Me.DB4int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2int
        '
        Me.DB2int.Location = New System.Drawing.Point(393, 60)
        Me.DB2int.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2int.Name = "DB2int"
        Me.DB2int.Size = New System.Drawing.Size(29, 22)
        Me.DB2int.TabIndex = 16
        Me.DB2int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3int
        '
        Me.DB3int.Location = New System.Drawing.Point(393, 85)
        Me.DB3int.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3int.Name = "DB3int"
        Me.DB3int.Size = New System.Drawing.Size(29, 22)
        Me.DB3int.TabIndex = 28
        Me.DB3int.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL3tfl
        '
        Me.DL3tfl.Location = New System.Drawing.Point(321, 415)
        Me.DL3tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3tfl.Name = "DL3tfl"
        Me.DL3tfl.Size = New System.Drawing.Size(29, 22)
        Me.DL3tfl.TabIndex = 139
        Me.DL3tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4tfl
        '
        Me.DL4tfl.Location = New System.Drawing.Point(321, 439)
        Me.DL4tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4tfl.Name = "DL4tfl"
        Me.DL4tfl.Size = New System.Drawing.Size(29, 22)
        Me.DL4tfl.TabIndex = 147
        Me.DL4tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB2tfl
        '
        Me.LB2tfl.Location = New System.Drawing.Point(321, 225)
        Me.LB2tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB2tfl.Name = "LB2tfl"
        Me.LB2tfl.Size = New System.Drawing.Size(29, 22)
        Me.LB2tfl.TabIndex = 83
        Me.LB2tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB3tfl
        '
        Me.LB3tfl.Location = New System.Drawing.Point(321, 250)
        Me.LB3tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB3tfl.Name = "LB3tfl"
        Me.LB3tfl.Size = New System.Drawing.Size(29, 22)
        Me.LB3tfl.TabIndex = 91
        Me.LB3tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB4tfl
        '
        Me.LB4tfl.Location = New System.Drawing.Point(321, 274)
        Me.LB4tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB4tfl.Name = "LB4tfl"
        Me.LB4tfl.Size = New System.Drawing.Size(29, 22)
        Me.LB4tfl.TabIndex = 99
        Me.LB4tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL1tfl
        '
        Me.DL1tfl.Location = New System.Drawing.Point(321, 366)
        Me.DL1tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL1tfl.Name = "DL1tfl"
        Me.DL1tfl.Size = New System.Drawing.Size(29, 22)
        Me.DL1tfl.TabIndex = 123
        Me.DL1tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL2tfl
        '
        Me.DL2tfl.Location = New System.Drawing.Point(321, 390)
        Me.DL2tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL2tfl.Name = "DL2tfl"
        Me.DL2tfl.Size = New System.Drawing.Size(29, 22)
        Me.DL2tfl.TabIndex = 131
        Me.DL2tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LB1tfl
        '
        Me.LB1tfl.Location = New System.Drawing.Point(321, 201)
        Me.LB1tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.LB1tfl.Name = "LB1tfl"
        Me.LB1tfl.Size = New System.Drawing.Size(29, 22)
        Me.LB1tfl.TabIndex = 75
        Me.LB1tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB1tfl
        '
        Me.DB1tfl.Location = New System.Drawing.Point(321, 36)
        Me.DB1tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB1tfl.Name = "DB1tfl"
        Me.DB1tfl.Size = New System.Drawing.Size(29, 22)
        Me.DB1tfl.TabIndex = 3
        Me.DB1tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB4tfl
        '
        Me.DB4tfl.Location = New System.Drawing.Point(321, 110)
        Me.DB4tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB4tfl.Name = "DB4tfl"
        Me.DB4tfl.Size = New System.Drawing.Size(29, 22)
        Me.DB4tfl.TabIndex = 39
        Me.DB4tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB2tfl
        '
        Me.DB2tfl.Location = New System.Drawing.Point(321, 60)
        Me.DB2tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB2tfl.Name = "DB2tfl"
        Me.DB2tfl.Size = New System.Drawing.Size(29, 22)
        Me.DB2tfl.TabIndex = 15
        Me.DB2tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DB3tfl
        '
        Me.DB3tfl.Location = New System.Drawing.Point(321, 85)
        Me.DB3tfl.Margin = New System.Windows.Forms.Padding(4)
        Me.DB3tfl.Name = "DB3tfl"
        Me.DB3tfl.Size = New System.Drawing.Size(29, 22)
        Me.DB3tfl.TabIndex = 27
        Me.DB3tfl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL3name
        '
        Me.DL3name.Location = New System.Drawing.Point(33, 415)
        Me.DL3name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3name.Name = "DL3name"
        Me.DL3name.Size = New System.Drawing.Size(205, 22)
        Me.DL3name.TabIndex = 136
        '
        'DL3tkl
        '
        Me.DL3tkl.Location = New System.Drawing.Point(279, 415)
        Me.DL3tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL3tkl.Name = "DL3tkl"
        Me.DL3tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL3tkl.TabIndex = 138
        Me.DL3tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DL4name
        '
        Me.DL4name.Location = New System.Drawing.Point(33, 439)
        Me.DL4name.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4name.Name = "DL4name"
        Me.DL4name.Size = New System.Drawing.Size(205, 22)
        Me.DL4name.TabIndex = 144
        '
        'DL4tkl
        '
        Me.DL4tkl.Location = New System.Drawing.Point(279, 439)
        Me.DL4tkl.Margin = New System.Windows.Forms.Padding(4)
        Me.DL4tkl.Name = "DL4tkl"
        Me.DL4tkl.Size = New System.Drawing.Size(36, 22)
        Me.DL4tkl.TabIndex = 146
        Me.DL4tkl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(32, 348)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(170, 15)
        Me.Label34.TabIndex = 105
        Me.Label34.Text = "D-Linemen (all positions)"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TabPage4.Controls.Add(Me.Label130)
        Me.TabPage4.Controls.Add(Me.Label112)
        Me.TabPage4.Controls.Add(Me.Kcheck5)
        Me.TabPage4.Controls.Add(Me.Snamesandstats)
        Me.TabPage4.Controls.Add(Me.Sstats)
        Me.TabPage4.Controls.Add(Me.Label107)
        Me.TabPage4.Controls.Add(Me.Snames)
        Me.TabPage4.Controls.Add(Me.Label108)
        Me.TabPage4.Controls.Add(Me.KRcheck4)
        Me.TabPage4.Controls.Add(Me.KRcheck3)
        Me.TabPage4.Controls.Add(Me.KRcheck2)
        Me.TabPage4.Controls.Add(Me.KRcheck1)
        Me.TabPage4.Controls.Add(Me.Kcheck4)
        Me.TabPage4.Controls.Add(Me.Kcheck3)
        Me.TabPage4.Controls.Add(Me.Kcheck2)
        Me.TabPage4.Controls.Add(Me.Kcheck1)
        Me.TabPage4.Controls.Add(Me.KR4PRrating)
        Me.TabPage4.Controls.Add(Me.KR3PRrating)
        Me.TabPage4.Controls.Add(Me.KR2PRrating)
        Me.TabPage4.Controls.Add(Me.KR1PRrating)
        Me.TabPage4.Controls.Add(Me.KR4KRrating)
        Me.TabPage4.Controls.Add(Me.KR3KRrating)
        Me.TabPage4.Controls.Add(Me.KR2KRrating)
        Me.TabPage4.Controls.Add(Me.KR1KRrating)
        Me.TabPage4.Controls.Add(Me.K5Prating)
        Me.TabPage4.Controls.Add(Me.K4Prating)
        Me.TabPage4.Controls.Add(Me.K3Prating)
        Me.TabPage4.Controls.Add(Me.K2Prating)
        Me.TabPage4.Controls.Add(Me.K1Prating)
        Me.TabPage4.Controls.Add(Me.K5shortrating)
        Me.TabPage4.Controls.Add(Me.K4shortrating)
        Me.TabPage4.Controls.Add(Me.K3shortrating)
        Me.TabPage4.Controls.Add(Me.K2shortrating)
        Me.TabPage4.Controls.Add(Me.K1shortrating)
        Me.TabPage4.Controls.Add(Me.K5midrating)
        Me.TabPage4.Controls.Add(Me.K4midrating)
        Me.TabPage4.Controls.Add(Me.K3midrating)
        Me.TabPage4.Controls.Add(Me.K2midrating)
        Me.TabPage4.Controls.Add(Me.K1midrating)
        Me.TabPage4.Controls.Add(Me.K5longrating)
        Me.TabPage4.Controls.Add(Me.K4longrating)
        Me.TabPage4.Controls.Add(Me.K3longrating)
        Me.TabPage4.Controls.Add(Me.K2longrating)
        Me.TabPage4.Controls.Add(Me.K1longrating)
        Me.TabPage4.Controls.Add(Me.KR4exp)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.KR1exp)
        Me.TabPage4.Controls.Add(Me.KR2exp)
        Me.TabPage4.Controls.Add(Me.KR3exp)
        Me.TabPage4.Controls.Add(Me.K4exp)
        Me.TabPage4.Controls.Add(Me.K5exp)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.K1exp)
        Me.TabPage4.Controls.Add(Me.K2exp)
        Me.TabPage4.Controls.Add(Me.K3exp)
        Me.TabPage4.Controls.Add(Me.KR4notes)
        Me.TabPage4.Controls.Add(Me.KR3notes)
        Me.TabPage4.Controls.Add(Me.KR2notes)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.KR1notes)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.KR3name)
        Me.TabPage4.Controls.Add(Me.KR4name)
        Me.TabPage4.Controls.Add(Me.KR4pr)
        Me.TabPage4.Controls.Add(Me.KR4pryds)
        Me.TabPage4.Controls.Add(Me.KR4kr)
        Me.TabPage4.Controls.Add(Me.KR4kryds)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.Label10)
        Me.TabPage4.Controls.Add(Me.KR1pr)
        Me.TabPage4.Controls.Add(Me.KR1pryds)
        Me.TabPage4.Controls.Add(Me.KR2pr)
        Me.TabPage4.Controls.Add(Me.KR2pryds)
        Me.TabPage4.Controls.Add(Me.KR3pr)
        Me.TabPage4.Controls.Add(Me.KR3pryds)
        Me.TabPage4.Controls.Add(Me.Label78)
        Me.TabPage4.Controls.Add(Me.Label85)
        Me.TabPage4.Controls.Add(Me.KR1kr)
        Me.TabPage4.Controls.Add(Me.KR1kryds)
        Me.TabPage4.Controls.Add(Me.KR2kr)
        Me.TabPage4.Controls.Add(Me.KR2kryds)
        Me.TabPage4.Controls.Add(Me.KR3kr)
        Me.TabPage4.Controls.Add(Me.KR3kryds)
        Me.TabPage4.Controls.Add(Me.K5lgmade)
        Me.TabPage4.Controls.Add(Me.K5lgatt)
        Me.TabPage4.Controls.Add(Me.K5midmade)
        Me.TabPage4.Controls.Add(Me.K5midatt)
        Me.TabPage4.Controls.Add(Me.K5notes)
        Me.TabPage4.Controls.Add(Me.K5tb)
        Me.TabPage4.Controls.Add(Me.K5name)
        Me.TabPage4.Controls.Add(Me.K5shmade)
        Me.TabPage4.Controls.Add(Me.K5shatt)
        Me.TabPage4.Controls.Add(Me.K5lg)
        Me.TabPage4.Controls.Add(Me.K5p)
        Me.TabPage4.Controls.Add(Me.K5pyds)
        Me.TabPage4.Controls.Add(Me.K4lgmade)
        Me.TabPage4.Controls.Add(Me.K4lgatt)
        Me.TabPage4.Controls.Add(Me.K4midmade)
        Me.TabPage4.Controls.Add(Me.K4midatt)
        Me.TabPage4.Controls.Add(Me.K4notes)
        Me.TabPage4.Controls.Add(Me.K4tb)
        Me.TabPage4.Controls.Add(Me.K4name)
        Me.TabPage4.Controls.Add(Me.K4shmade)
        Me.TabPage4.Controls.Add(Me.K4shatt)
        Me.TabPage4.Controls.Add(Me.K4lg)
        Me.TabPage4.Controls.Add(Me.K4p)
        Me.TabPage4.Controls.Add(Me.K4pyds)
        Me.TabPage4.Controls.Add(Me.K3lgmade)
        Me.TabPage4.Controls.Add(Me.K3lgatt)
        Me.TabPage4.Controls.Add(Me.K3midmade)
        Me.TabPage4.Controls.Add(Me.K3midatt)
        Me.TabPage4.Controls.Add(Me.K3notes)
        Me.TabPage4.Controls.Add(Me.K3tb)
        Me.TabPage4.Controls.Add(Me.K3name)
        Me.TabPage4.Controls.Add(Me.K3shmade)
        Me.TabPage4.Controls.Add(Me.K3shatt)
        Me.TabPage4.Controls.Add(Me.K3lg)
        Me.TabPage4.Controls.Add(Me.K3p)
        Me.TabPage4.Controls.Add(Me.K3pyds)
        Me.TabPage4.Controls.Add(Me.K2lgmade)
        Me.TabPage4.Controls.Add(Me.K2lgatt)
        Me.TabPage4.Controls.Add(Me.K2midmade)
        Me.TabPage4.Controls.Add(Me.K2midatt)
        Me.TabPage4.Controls.Add(Me.K2notes)
        Me.TabPage4.Controls.Add(Me.K2tb)
        Me.TabPage4.Controls.Add(Me.K2name)
        Me.TabPage4.Controls.Add(Me.K2shmade)
        Me.TabPage4.Controls.Add(Me.K2shatt)
        Me.TabPage4.Controls.Add(Me.K2lg)
        Me.TabPage4.Controls.Add(Me.K2p)
        Me.TabPage4.Controls.Add(Me.K2pyds)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.K1lgmade)
        Me.TabPage4.Controls.Add(Me.K1lgatt)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.Label80)
        Me.TabPage4.Controls.Add(Me.K1midmade)
        Me.TabPage4.Controls.Add(Me.K1midatt)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Label111)
        Me.TabPage4.Controls.Add(Me.Label98)
        Me.TabPage4.Controls.Add(Me.K1notes)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.Label92)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.Label89)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.K1tb)
        Me.TabPage4.Controls.Add(Me.Label7)
        Me.TabPage4.Controls.Add(Me.K1name)
        Me.TabPage4.Controls.Add(Me.K1shmade)
        Me.TabPage4.Controls.Add(Me.Label11)
        Me.TabPage4.Controls.Add(Me.K1shatt)
        Me.TabPage4.Controls.Add(Me.K1lg)
        Me.TabPage4.Controls.Add(Me.K1p)
        Me.TabPage4.Controls.Add(Me.K1pyds)
        Me.TabPage4.Controls.Add(Me.KR1name)
        Me.TabPage4.Controls.Add(Me.KR2name)
        Me.TabPage4.Location = New System.Drawing.Point(4, 28)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(1063, 518)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "     SPECIAL TEAMS     "
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(201, 395)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(360, 15)
        Me.Label130.TabIndex = 869
        Me.Label130.Text = "All negative numbers should be replaced by 0s instead."
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Navy
        Me.Label112.Location = New System.Drawing.Point(780, 313)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(222, 15)
        Me.Label112.TabIndex = 868
        Me.Label112.Text = "CLICK HERE to check/uncheck all"
        '
        'Kcheck5
        '
        Me.Kcheck5.AutoSize = True
        Me.Kcheck5.Checked = True
        Me.Kcheck5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Kcheck5.Location = New System.Drawing.Point(9, 180)
        Me.Kcheck5.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck5.Name = "Kcheck5"
        Me.Kcheck5.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck5.TabIndex = 867
        Me.Kcheck5.UseVisualStyleBackColor = True
        '
        'Snamesandstats
        '
        Me.Snamesandstats.Location = New System.Drawing.Point(797, 382)
        Me.Snamesandstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Snamesandstats.Name = "Snamesandstats"
        Me.Snamesandstats.Size = New System.Drawing.Size(205, 28)
        Me.Snamesandstats.TabIndex = 95
        Me.Snamesandstats.Text = "Names and Stats"
        Me.Snamesandstats.UseVisualStyleBackColor = True
        '
        'Sstats
        '
        Me.Sstats.Location = New System.Drawing.Point(900, 354)
        Me.Sstats.Margin = New System.Windows.Forms.Padding(4)
        Me.Sstats.Name = "Sstats"
        Me.Sstats.Size = New System.Drawing.Size(103, 28)
        Me.Sstats.TabIndex = 94
        Me.Sstats.Text = "Stats"
        Me.Sstats.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(828, 337)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(139, 15)
        Me.Label107.TabIndex = 864
        Me.Label107.Text = "Randomize Checked"
        '
        'Snames
        '
        Me.Snames.Location = New System.Drawing.Point(797, 354)
        Me.Snames.Margin = New System.Windows.Forms.Padding(4)
        Me.Snames.Name = "Snames"
        Me.Snames.Size = New System.Drawing.Size(103, 28)
        Me.Snames.TabIndex = 93
        Me.Snames.Text = "Names"
        Me.Snames.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(815, 272)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(161, 30)
        Me.Label108.TabIndex = 862
        Me.Label108.Text = "Rookies: Estimate stats " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or Randomize"
        '
        'KRcheck4
        '
        Me.KRcheck4.AutoSize = True
        Me.KRcheck4.Checked = True
        Me.KRcheck4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KRcheck4.Location = New System.Drawing.Point(9, 364)
        Me.KRcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck4.Name = "KRcheck4"
        Me.KRcheck4.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck4.TabIndex = 792
        Me.KRcheck4.UseVisualStyleBackColor = True
        '
        'KRcheck3
        '
        Me.KRcheck3.AutoSize = True
        Me.KRcheck3.Checked = True
        Me.KRcheck3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KRcheck3.Location = New System.Drawing.Point(9, 337)
        Me.KRcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck3.Name = "KRcheck3"
        Me.KRcheck3.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck3.TabIndex = 791
        Me.KRcheck3.UseVisualStyleBackColor = True
        '
        'KRcheck2
        '
        Me.KRcheck2.AutoSize = True
        Me.KRcheck2.Checked = True
        Me.KRcheck2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KRcheck2.Location = New System.Drawing.Point(9, 309)
        Me.KRcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck2.Name = "KRcheck2"
        Me.KRcheck2.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck2.TabIndex = 790
        Me.KRcheck2.UseVisualStyleBackColor = True
        '
        'KRcheck1
        '
        Me.KRcheck1.AutoSize = True
        Me.KRcheck1.Checked = True
        Me.KRcheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KRcheck1.Location = New System.Drawing.Point(9, 283)
        Me.KRcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.KRcheck1.Name = "KRcheck1"
        Me.KRcheck1.Size = New System.Drawing.Size(18, 17)
        Me.KRcheck1.TabIndex = 789
        Me.KRcheck1.UseVisualStyleBackColor = True
        '
        'Kcheck4
        '
        Me.Kcheck4.AutoSize = True
        Me.Kcheck4.Checked = True
        Me.Kcheck4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Kcheck4.Location = New System.Drawing.Point(9, 153)
        Me.Kcheck4.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck4.Name = "Kcheck4"
        Me.Kcheck4.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck4.TabIndex = 788
        Me.Kcheck4.UseVisualStyleBackColor = True
        '
        'Kcheck3
        '
        Me.Kcheck3.AutoSize = True
        Me.Kcheck3.Checked = True
        Me.Kcheck3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Kcheck3.Location = New System.Drawing.Point(9, 126)
        Me.Kcheck3.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck3.Name = "Kcheck3"
        Me.Kcheck3.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck3.TabIndex = 787
        Me.Kcheck3.UseVisualStyleBackColor = True
        '
        'Kcheck2
        '
        Me.Kcheck2.AutoSize = True
        Me.Kcheck2.Checked = True
        Me.Kcheck2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Kcheck2.Location = New System.Drawing.Point(9, 98)
        Me.Kcheck2.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck2.Name = "Kcheck2"
        Me.Kcheck2.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck2.TabIndex = 786
        Me.Kcheck2.UseVisualStyleBackColor = True
        '
        'Kcheck1
        '
        Me.Kcheck1.AutoSize = True
        Me.Kcheck1.Checked = True
        Me.Kcheck1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Kcheck1.Location = New System.Drawing.Point(9, 73)
        Me.Kcheck1.Margin = New System.Windows.Forms.Padding(4)
        Me.Kcheck1.Name = "Kcheck1"
        Me.Kcheck1.Size = New System.Drawing.Size(18, 17)
        Me.Kcheck1.TabIndex = 785
        Me.Kcheck1.UseVisualStyleBackColor = True
        '
        'KR4PRrating
        '
        Me.KR4PRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR4PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR4PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR4PRrating.ForeColor = System.Drawing.Color.White
        Me.KR4PRrating.Location = New System.Drawing.Point(444, 359)
        Me.KR4PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KR4PRrating.Name = "KR4PRrating"
        Me.KR4PRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR4PRrating.TabIndex = 784
        Me.KR4PRrating.Text = "70"
        Me.KR4PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR3PRrating
        '
        Me.KR3PRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR3PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR3PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR3PRrating.ForeColor = System.Drawing.Color.White
        Me.KR3PRrating.Location = New System.Drawing.Point(444, 332)
        Me.KR3PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KR3PRrating.Name = "KR3PRrating"
        Me.KR3PRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR3PRrating.TabIndex = 783
        Me.KR3PRrating.Text = "70"
        Me.KR3PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR2PRrating
        '
        Me.KR2PRrating.BackColor = System.Drawing.Color.Crimson
        Me.KR2PRrating.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KR2PRrating.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KR2PRrating.ForeColor = System.Drawing.Color.White
        Me.KR2PRrating.Location = New System.Drawing.Point(444, 305)
        Me.KR2PRrating.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.KR2PRrating.Name = "KR2PRrating"
        Me.KR2PRrating.Size = New System.Drawing.Size(34, 24)
        Me.KR2PRrating.TabIndex = 782
        Me.KR2PRrating.Text = "70"
        Me.KR2PRrating.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KR1PRrating
        '
        Me.KR1PRrating.BackColor = System.Drawing.Color.Crimson
    End Sub

End Class
