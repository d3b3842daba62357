Partial Class TeamEditor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'JULRedit
        '
        Me.JULRedit.Name = "JULRedit"
        Me.JULRedit.Size = New System.Drawing.Size(32, 22)
        Me.JULRedit.TabIndex = 62
        Me.JULRedit.Text = "0"
        Me.JULRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JULRedit.Visible = False
        '
        'JUNRedit
        '
        Me.JUNRedit.Location = New System.Drawing.Point(739, 459)
        Me.JUNRedit.Margin = New System.Windows.Forms.Padding(4)
        Me.JUNRedit.MaxLength = 3
        Me.JUNRedit.Name = "JUNRedit"
        Me.JUNRedit.Size = New System.Drawing.Size(32, 22)
        Me.JUNRedit.TabIndex = 61
        Me.JUNRedit.Text = "0"
        Me.JUNRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JUNRedit.Visible = False
        '
        'MAYRedit
        '
        Me.MAYRedit.Location = New System.Drawing.Point(695, 459)
        Me.MAYRedit.Margin = New System.Windows.Forms.Padding(4)
        Me.MAYRedit.MaxLength = 3
        Me.MAYRedit.Name = "MAYRedit"
        Me.MAYRedit.Size = New System.Drawing.Size(32, 22)
        Me.MAYRedit.TabIndex = 60
        Me.MAYRedit.Text = "0"
        Me.MAYRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MAYRedit.Visible = False
        '
        'APRRedit
        '
        Me.APRRedit.Location = New System.Drawing.Point(649, 459)
        Me.APRRedit.Margin = New System.Windows.Forms.Padding(4)
        Me.APRRedit.MaxLength = 3
        Me.APRRedit.Name = "APRRedit"
        Me.APRRedit.Size = New System.Drawing.Size(32, 22)
        Me.APRRedit.TabIndex = 59
        Me.APRRedit.Text = "0"
        Me.APRRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.APRRedit.Visible = False
        '
        'MARRedit
        '
        Me.MARRedit.Location = New System.Drawing.Point(605, 459)
        Me.MARRedit.Margin = New System.Windows.Forms.Padding(4)
        Me.MARRedit.MaxLength = 3
        Me.MARRedit.Name = "MARRedit"
        Me.MARRedit.Size = New System.Drawing.Size(32, 22)
        Me.MARRedit.TabIndex = 58
        Me.MARRedit.Text = "0"
        Me.MARRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MARRedit.Visible = False
        '
        'FEBRedit
        '
        Me.FEBRedit.Location = New System.Drawing.Point(561, 459)
        Me.FEBRedit.Margin = New System.Windows.Forms.Padding(4)
        Me.FEBRedit.MaxLength = 3
        Me.FEBRedit.Name = "FEBRedit"
        Me.FEBRedit.Size = New System.Drawing.Size(32, 22)
        Me.FEBRedit.TabIndex = 57
        Me.FEBRedit.Text = "0"
        Me.FEBRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FEBRedit.Visible = False
        '
        'JANRedit
        '
        Me.JANRedit.Location = New System.Drawing.Point(520, 459)
        Me.JANRedit.Margin = New System.Windows.Forms.Padding(4)
        Me.JANRedit.MaxLength = 3
        Me.JANRedit.Name = "JANRedit"
        Me.JANRedit.Size = New System.Drawing.Size(32, 22)
        Me.JANRedit.TabIndex = 56
        Me.JANRedit.Text = "0"
        Me.JANRedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JANRedit.Visible = False
        '
        'DECTedit
        '
        Me.DECTedit.Location = New System.Drawing.Point(997, 434)
        Me.DECTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.DECTedit.MaxLength = 3
        Me.DECTedit.Name = "DECTedit"
        Me.DECTedit.Size = New System.Drawing.Size(32, 22)
        Me.DECTedit.TabIndex = 55
        Me.DECTedit.Text = "0"
        Me.DECTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DECTedit.Visible = False
        '
        'NOVTedit
        '
        Me.NOVTedit.Location = New System.Drawing.Point(955, 434)
        Me.NOVTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.NOVTedit.MaxLength = 3
        Me.NOVTedit.Name = "NOVTedit"
        Me.NOVTedit.Size = New System.Drawing.Size(32, 22)
        Me.NOVTedit.TabIndex = 54
        Me.NOVTedit.Text = "0"
        Me.NOVTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NOVTedit.Visible = False
        '
        'OCTTedit
        '
        Me.OCTTedit.Location = New System.Drawing.Point(908, 434)
        Me.OCTTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.OCTTedit.MaxLength = 3
        Me.OCTTedit.Name = "OCTTedit"
        Me.OCTTedit.Size = New System.Drawing.Size(32, 22)
        Me.OCTTedit.TabIndex = 53
        Me.OCTTedit.Text = "0"
        Me.OCTTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OCTTedit.Visible = False
        '
        'SEPTedit
        '
        Me.SEPTedit.Location = New System.Drawing.Point(865, 434)
        Me.SEPTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.SEPTedit.MaxLength = 3
        Me.SEPTedit.Name = "SEPTedit"
        Me.SEPTedit.Size = New System.Drawing.Size(32, 22)
        Me.SEPTedit.TabIndex = 52
        Me.SEPTedit.Text = "0"
        Me.SEPTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SEPTedit.Visible = False
        '
        'AUGTedit
        '
        Me.AUGTedit.Location = New System.Drawing.Point(821, 434)
        Me.AUGTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.AUGTedit.MaxLength = 3
        Me.AUGTedit.Name = "AUGTedit"
        Me.AUGTedit.Size = New System.Drawing.Size(32, 22)
        Me.AUGTedit.TabIndex = 51
        Me.AUGTedit.Text = "0"
        Me.AUGTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AUGTedit.Visible = False
        '
        'JULTedit
        '
        Me.JULTedit.Location = New System.Drawing.Point(780, 434)
        Me.JULTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.JULTedit.MaxLength = 3
        Me.JULTedit.Name = "JULTedit"
        Me.JULTedit.Size = New System.Drawing.Size(32, 22)
        Me.JULTedit.TabIndex = 50
        Me.JULTedit.Text = "0"
        Me.JULTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JULTedit.Visible = False
        '
        'JUNTedit
        '
        Me.JUNTedit.Location = New System.Drawing.Point(739, 434)
        Me.JUNTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.JUNTedit.MaxLength = 3
        Me.JUNTedit.Name = "JUNTedit"
        Me.JUNTedit.Size = New System.Drawing.Size(32, 22)
        Me.JUNTedit.TabIndex = 49
        Me.JUNTedit.Text = "0"
        Me.JUNTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JUNTedit.Visible = False
        '
        'MAYTedit
        '
        Me.MAYTedit.Location = New System.Drawing.Point(695, 434)
        Me.MAYTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.MAYTedit.MaxLength = 3
        Me.MAYTedit.Name = "MAYTedit"
        Me.MAYTedit.Size = New System.Drawing.Size(32, 22)
        Me.MAYTedit.TabIndex = 48
        Me.MAYTedit.Text = "0"
        Me.MAYTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MAYTedit.Visible = False
        '
        'APRTedit
        '
        Me.APRTedit.Location = New System.Drawing.Point(649, 434)
        Me.APRTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.APRTedit.MaxLength = 3
        Me.APRTedit.Name = "APRTedit"
        Me.APRTedit.Size = New System.Drawing.Size(32, 22)
        Me.APRTedit.TabIndex = 47
        Me.APRTedit.Text = "0"
        Me.APRTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.APRTedit.Visible = False
        '
        'MARTedit
        '
        Me.MARTedit.Location = New System.Drawing.Point(605, 434)
        Me.MARTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.MARTedit.MaxLength = 3
        Me.MARTedit.Name = "MARTedit"
        Me.MARTedit.Size = New System.Drawing.Size(32, 22)
        Me.MARTedit.TabIndex = 46
        Me.MARTedit.Text = "0"
        Me.MARTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MARTedit.Visible = False
        '
        'FEBTedit
        '
        Me.FEBTedit.Location = New System.Drawing.Point(561, 434)
        Me.FEBTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.FEBTedit.MaxLength = 3
        Me.FEBTedit.Name = "FEBTedit"
        Me.FEBTedit.Size = New System.Drawing.Size(32, 22)
        Me.FEBTedit.TabIndex = 45
        Me.FEBTedit.Text = "0"
        Me.FEBTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FEBTedit.Visible = False
        '
        'JANTedit
        '
        Me.JANTedit.Location = New System.Drawing.Point(520, 434)
        Me.JANTedit.Margin = New System.Windows.Forms.Padding(4)
        Me.JANTedit.MaxLength = 3
        Me.JANTedit.Name = "JANTedit"
        Me.JANTedit.Size = New System.Drawing.Size(32, 22)
        Me.JANTedit.TabIndex = 44
        Me.JANTedit.Text = "0"
        Me.JANTedit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.JANTedit.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(327, 481)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(178, 17)
        Me.Label49.TabIndex = 446
        Me.Label49.Text = "Domes will read all ""0""s"
        '
        'DECR
        '
        Me.DECR.AutoSize = True
        Me.DECR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DECR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DECR.Location = New System.Drawing.Point(1007, 463)
        Me.DECR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DECR.Name = "DECR"
        Me.DECR.Size = New System.Drawing.Size(24, 17)
        Me.DECR.TabIndex = 445
        Me.DECR.Text = "10"
        Me.DECR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NOVR
        '
        Me.NOVR.AutoSize = True
        Me.NOVR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.NOVR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOVR.Location = New System.Drawing.Point(964, 463)
        Me.NOVR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NOVR.Name = "NOVR"
        Me.NOVR.Size = New System.Drawing.Size(24, 17)
        Me.NOVR.TabIndex = 444
        Me.NOVR.Text = "10"
        Me.NOVR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OCTR
        '
        Me.OCTR.AutoSize = True
        Me.OCTR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.OCTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCTR.Location = New System.Drawing.Point(917, 463)
        Me.OCTR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OCTR.Name = "OCTR"
        Me.OCTR.Size = New System.Drawing.Size(24, 17)
        Me.OCTR.TabIndex = 443
        Me.OCTR.Text = "10"
        Me.OCTR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SEPR
        '
        Me.SEPR.AutoSize = True
        Me.SEPR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SEPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEPR.Location = New System.Drawing.Point(873, 463)
        Me.SEPR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SEPR.Name = "SEPR"
        Me.SEPR.Size = New System.Drawing.Size(24, 17)
        Me.SEPR.TabIndex = 442
        Me.SEPR.Text = "10"
        Me.SEPR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUGR
        '
        Me.AUGR.AutoSize = True
        Me.AUGR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AUGR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUGR.Location = New System.Drawing.Point(831, 463)
        Me.AUGR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AUGR.Name = "AUGR"
        Me.AUGR.Size = New System.Drawing.Size(24, 17)
        Me.AUGR.TabIndex = 441
        Me.AUGR.Text = "10"
        Me.AUGR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JULR
        '
        Me.JULR.AutoSize = True
        Me.JULR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JULR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JULR.Location = New System.Drawing.Point(788, 463)
        Me.JULR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.JULR.Name = "JULR"
        Me.JULR.Size = New System.Drawing.Size(24, 17)
        Me.JULR.TabIndex = 440
        Me.JULR.Text = "10"
        Me.JULR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JUNR
        '
        Me.JUNR.AutoSize = True
        Me.JUNR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JUNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JUNR.Location = New System.Drawing.Point(748, 463)
        Me.JUNR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.JUNR.Name = "JUNR"
        Me.JUNR.Size = New System.Drawing.Size(24, 17)
        Me.JUNR.TabIndex = 439
        Me.JUNR.Text = "10"
        Me.JUNR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MAYR
        '
        Me.MAYR.AutoSize = True
        Me.MAYR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MAYR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAYR.Location = New System.Drawing.Point(703, 463)
        Me.MAYR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MAYR.Name = "MAYR"
        Me.MAYR.Size = New System.Drawing.Size(24, 17)
        Me.MAYR.TabIndex = 438
        Me.MAYR.Text = "10"
        Me.MAYR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'APRR
        '
        Me.APRR.AutoSize = True
        Me.APRR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.APRR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APRR.Location = New System.Drawing.Point(657, 463)
        Me.APRR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.APRR.Name = "APRR"
        Me.APRR.Size = New System.Drawing.Size(24, 17)
        Me.APRR.TabIndex = 437
        Me.APRR.Text = "10"
        Me.APRR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MARR
        '
        Me.MARR.AutoSize = True
        Me.MARR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MARR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MARR.Location = New System.Drawing.Point(613, 463)
        Me.MARR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MARR.Name = "MARR"
        Me.MARR.Size = New System.Drawing.Size(24, 17)
        Me.MARR.TabIndex = 436
        Me.MARR.Text = "10"
        Me.MARR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FEBR
        '
        Me.FEBR.AutoSize = True
        Me.FEBR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.FEBR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FEBR.Location = New System.Drawing.Point(569, 463)
        Me.FEBR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FEBR.Name = "FEBR"
        Me.FEBR.Size = New System.Drawing.Size(24, 17)
        Me.FEBR.TabIndex = 435
        Me.FEBR.Text = "10"
        Me.FEBR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JANR
        '
        Me.JANR.AutoSize = True
        Me.JANR.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JANR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JANR.Location = New System.Drawing.Point(528, 463)
        Me.JANR.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.JANR.Name = "JANR"
        Me.JANR.Size = New System.Drawing.Size(24, 17)
        Me.JANR.TabIndex = 434
        Me.JANR.Text = "10"
        Me.JANR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DECT
        '
        Me.DECT.AutoSize = True
        Me.DECT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.DECT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DECT.Location = New System.Drawing.Point(1003, 438)
        Me.DECT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DECT.Name = "DECT"
        Me.DECT.Size = New System.Drawing.Size(32, 17)
        Me.DECT.TabIndex = 433
        Me.DECT.Text = "100"
        Me.DECT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NOVT
        '
        Me.NOVT.AutoSize = True
        Me.NOVT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.NOVT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOVT.Location = New System.Drawing.Point(960, 438)
        Me.NOVT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.NOVT.Name = "NOVT"
        Me.NOVT.Size = New System.Drawing.Size(32, 17)
        Me.NOVT.TabIndex = 432
        Me.NOVT.Text = "100"
        Me.NOVT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OCTT
        '
        Me.OCTT.AutoSize = True
        Me.OCTT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.OCTT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OCTT.Location = New System.Drawing.Point(913, 438)
        Me.OCTT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.OCTT.Name = "OCTT"
        Me.OCTT.Size = New System.Drawing.Size(32, 17)
        Me.OCTT.TabIndex = 431
        Me.OCTT.Text = "100"
        Me.OCTT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SEPT
        '
        Me.SEPT.AutoSize = True
        Me.SEPT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SEPT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEPT.Location = New System.Drawing.Point(869, 438)
        Me.SEPT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SEPT.Name = "SEPT"
        Me.SEPT.Size = New System.Drawing.Size(32, 17)
        Me.SEPT.TabIndex = 430
        Me.SEPT.Text = "100"
        Me.SEPT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AUGT
        '
        Me.AUGT.AutoSize = True
        Me.AUGT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AUGT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUGT.Location = New System.Drawing.Point(827, 438)
        Me.AUGT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.AUGT.Name = "AUGT"
        Me.AUGT.Size = New System.Drawing.Size(32, 17)
        Me.AUGT.TabIndex = 429
        Me.AUGT.Text = "100"
        Me.AUGT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JULT
        '
        Me.JULT.AutoSize = True
        Me.JULT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JULT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JULT.Location = New System.Drawing.Point(784, 438)
        Me.JULT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.JULT.Name = "JULT"
        Me.JULT.Size = New System.Drawing.Size(32, 17)
        Me.JULT.TabIndex = 428
        Me.JULT.Text = "100"
        Me.JULT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JUNT
        '
        Me.JUNT.AutoSize = True
        Me.JUNT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JUNT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JUNT.Location = New System.Drawing.Point(744, 438)
        Me.JUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.JUNT.Name = "JUNT"
        Me.JUNT.Size = New System.Drawing.Size(32, 17)
        Me.JUNT.TabIndex = 427
        Me.JUNT.Text = "100"
        Me.JUNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MAYT
        '
        Me.MAYT.AutoSize = True
        Me.MAYT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MAYT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MAYT.Location = New System.Drawing.Point(699, 438)
        Me.MAYT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MAYT.Name = "MAYT"
        Me.MAYT.Size = New System.Drawing.Size(32, 17)
        Me.MAYT.TabIndex = 426
        Me.MAYT.Text = "100"
        Me.MAYT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'APRT
        '
        Me.APRT.AutoSize = True
        Me.APRT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.APRT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APRT.Location = New System.Drawing.Point(653, 438)
        Me.APRT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.APRT.Name = "APRT"
        Me.APRT.Size = New System.Drawing.Size(32, 17)
        Me.APRT.TabIndex = 425
        Me.APRT.Text = "100"
        Me.APRT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MART
        '
        Me.MART.AutoSize = True
        Me.MART.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MART.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MART.Location = New System.Drawing.Point(609, 438)
        Me.MART.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MART.Name = "MART"
        Me.MART.Size = New System.Drawing.Size(32, 17)
        Me.MART.TabIndex = 424
        Me.MART.Text = "100"
        Me.MART.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FEBT
        '
        Me.FEBT.AutoSize = True
        Me.FEBT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.FEBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FEBT.Location = New System.Drawing.Point(565, 438)
        Me.FEBT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FEBT.Name = "FEBT"
        Me.FEBT.Size = New System.Drawing.Size(32, 17)
        Me.FEBT.TabIndex = 423
        Me.FEBT.Text = "100"
        Me.FEBT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JANT
        '
        Me.JANT.AutoSize = True
        Me.JANT.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.JANT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JANT.Location = New System.Drawing.Point(524, 438)
        Me.JANT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.JANT.Name = "JANT"
        Me.JANT.Size = New System.Drawing.Size(32, 17)
        Me.JANT.TabIndex = 422
        Me.JANT.Text = "100"
        Me.JANT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(316, 459)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(192, 17)
        Me.Label36.TabIndex = 421
        Me.Label36.Text = "Average Rainfall (inches)"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(333, 437)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(178, 17)
        Me.Label35.TabIndex = 420
        Me.Label35.Text = "Mean Temperature (°F)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(516, 418)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(489, 17)
        Me.Label33.TabIndex = 419
        Me.Label33.Text = "JAN  FEB  MAR  APR  MAY  JUN  JUL  AUG  SEP  OCT  NOV  DEC"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(380, 418)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 17)
        Me.Label32.TabIndex = 418
        Me.Label32.Text = "WEATHER"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(104, 377)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(280, 16)
        Me.Label31.TabIndex = 417
        Me.Label31.Text = "________________"
        '
        'citywrite
        '
        Me.citywrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.citywrite.Location = New System.Drawing.Point(104, 356)
        Me.citywrite.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.citywrite.Name = "citywrite"
        Me.citywrite.Size = New System.Drawing.Size(280, 16)
        Me.citywrite.TabIndex = 416
        Me.citywrite.Text = "________________"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(16, 379)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 17)
        Me.Label30.TabIndex = 415
        Me.Label30.Text = "Stadium:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(48, 356)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 17)
        Me.Label29.TabIndex = 414
        Me.Label29.Text = "City:"
        '
        'isretractable
        '
        Me.isretractable.AutoSize = True
        Me.isretractable.Enabled = False
        Me.isretractable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.isretractable.Location = New System.Drawing.Point(23, 495)
        Me.isretractable.Margin = New System.Windows.Forms.Padding(4)
        Me.isretractable.Name = "isretractable"
        Me.isretractable.Size = New System.Drawing.Size(114, 21)
        Me.isretractable.TabIndex = 40
        Me.isretractable.Text = "Retractable"
        Me.isretractable.UseVisualStyleBackColor = True
        '
        'isadome
        '
        Me.isadome.AutoSize = True
        Me.isadome.Enabled = False
        Me.isadome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.isadome.Location = New System.Drawing.Point(171, 495)
        Me.isadome.Margin = New System.Windows.Forms.Padding(4)
        Me.isadome.Name = "isadome"
        Me.isadome.Size = New System.Drawing.Size(71, 21)
        Me.isadome.TabIndex = 41
        Me.isadome.Text = "Dome"
        Me.isadome.UseVisualStyleBackColor = True
        '
        'Stadiumnameload
        '
        Me.Stadiumnameload.Location = New System.Drawing.Point(21, 468)
        Me.Stadiumnameload.Margin = New System.Windows.Forms.Padding(4)
        Me.Stadiumnameload.Name = "Stadiumnameload"
        Me.Stadiumnameload.Size = New System.Drawing.Size(237, 22)
        Me.Stadiumnameload.TabIndex = 39
        Me.Stadiumnameload.Text = "Stadium Name"
        Me.Stadiumnameload.Visible = False
        '
        'citynameload
        '
        Me.citynameload.Location = New System.Drawing.Point(21, 442)
        Me.citynameload.Margin = New System.Windows.Forms.Padding(4)
        Me.citynameload.Name = "citynameload"
        Me.citynameload.Size = New System.Drawing.Size(237, 22)
        Me.citynameload.TabIndex = 38
        Me.citynameload.Text = "City Name"
        Me.citynameload.Visible = False
        '
        'presetplacelist
        '
        Me.presetplacelist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.presetplacelist.FormattingEnabled = True
        Me.presetplacelist.Location = New System.Drawing.Point(21, 442)
        Me.presetplacelist.Margin = New System.Windows.Forms.Padding(4)
        Me.presetplacelist.Name = "presetplacelist"
        Me.presetplacelist.Size = New System.Drawing.Size(187, 24)
        Me.presetplacelist.TabIndex = 409
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(24, 396)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(111, 21)
        Me.CheckBox2.TabIndex = 387
        Me.CheckBox2.Text = "Create new"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(24, 418)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(256, 21)
        Me.CheckBox1.TabIndex = 386
        Me.CheckBox1.Text = "Load City and Stadium from list"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'HomHelmLoad
        '
        Me.HomHelmLoad.Location = New System.Drawing.Point(863, 302)
        Me.HomHelmLoad.Margin = New System.Windows.Forms.Padding(4)
        Me.HomHelmLoad.Name = "HomHelmLoad"
        Me.HomHelmLoad.Size = New System.Drawing.Size(157, 28)
        Me.HomHelmLoad.TabIndex = 13
        Me.HomHelmLoad.Text = "Change Helmet"
        Me.HomHelmLoad.UseVisualStyleBackColor = True
        Me.HomHelmLoad.Visible = False
        '
        'Vizhelmload
        '
        Me.Vizhelmload.Location = New System.Drawing.Point(665, 302)
        Me.Vizhelmload.Margin = New System.Windows.Forms.Padding(4)
        Me.Vizhelmload.Name = "Vizhelmload"
        Me.Vizhelmload.Size = New System.Drawing.Size(157, 28)
        Me.Vizhelmload.TabIndex = 12
        Me.Vizhelmload.Text = "Change Helmet"
        Me.Vizhelmload.UseVisualStyleBackColor = True
        Me.Vizhelmload.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(888, 106)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(102, 17)
        Me.Label28.TabIndex = 382
        Me.Label28.Text = "Home helmet"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(693, 106)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(99, 17)
        Me.Label27.TabIndex = 381
        Me.Label27.Text = "Road helmet"
        '
        'defpstyle
        '
        Me.defpstyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.defpstyle.FormattingEnabled = True
        Me.defpstyle.Items.AddRange(New Object() {"3-4", "4-3"})
        Me.defpstyle.Location = New System.Drawing.Point(480, 278)
        Me.defpstyle.Margin = New System.Windows.Forms.Padding(4)
        Me.defpstyle.Name = "defpstyle"
        Me.defpstyle.Size = New System.Drawing.Size(95, 24)
        Me.defpstyle.TabIndex = 30
        '
        'offpstyle
        '
        Me.offpstyle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.offpstyle.FormattingEnabled = True
        Me.offpstyle.ItemHeight = 16
        Me.offpstyle.Items.AddRange(New Object() {"Run Heavy (>47% run)", "Slight Run (45-47% run)", "Balanced ", "Slight Pass (37-40% run)", "Pass Heavy (<37% run)"})
        Me.offpstyle.Location = New System.Drawing.Point(273, 278)
        Me.offpstyle.Margin = New System.Windows.Forms.Padding(4)
        Me.offpstyle.Name = "offpstyle"
        Me.offpstyle.Size = New System.Drawing.Size(197, 24)
        Me.offpstyle.TabIndex = 29
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.LightBlue
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(469, 260)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(121, 17)
        Me.Label18.TabIndex = 246
        Me.Label18.Text = "Defensive Base"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.LightBlue
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(291, 260)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(154, 17)
        Me.Label16.TabIndex = 245
        Me.Label16.Text = "Offensive Play Style"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = My.Resources.Resources.HOMEtemplate
        Me.PictureBox2.Location = New System.Drawing.Point(841, 140)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(191, 133)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 214
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.VISITORtemplate
        Me.PictureBox1.Location = New System.Drawing.Point(647, 140)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(191, 133)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 213
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(428, 65)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(189, 17)
        Me.Label20.TabIndex = 108
        Me.Label20.Text = "Ex: ""Touchdown Atlanta!"""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(333, 65)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 17)
        Me.Label19.TabIndex = 107
        Me.Label19.Text = "PxP Name"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(337, 81)
        Me.TextBox59.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(199, 22)
        Me.TextBox59.TabIndex = 2
        Me.TextBox59.Text = "Abilene"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(25, 4)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 17)
        Me.Label14.TabIndex = 101
        Me.Label14.Text = "Team Colors"
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Label119.Location = New System.Drawing.Point(311, 411)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(741, 100)
        Me.Label119.TabIndex = 483
        '
        'Accent
        '
        Me.Accent.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Accent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Accent.ForeColor = System.Drawing.Color.White
        Me.Accent.Location = New System.Drawing.Point(19, 27)
        Me.Accent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Accent.Name = "Accent"
        Me.Accent.Size = New System.Drawing.Size(667, 33)
        Me.Accent.TabIndex = 487
        Me.Accent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.LightBlue
        Me.Label221.Location = New System.Drawing.Point(24, 258)
        Me.Label221.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(584, 92)
        Me.Label221.TabIndex = 488
        '
        'RBkr
        '
        Me.RBkr.BackColor = System.Drawing.Color.LightSteelBlue
        Me.RBkr.Controls.Add(Me.WR8pr)
        Me.RBkr.Controls.Add(Me.WR8kr)
        Me.RBkr.Controls.Add(Me.WR8recrat)
        Me.RBkr.Controls.Add(Me.WR8run)
        Me.RBkr.Controls.Add(Me.WR7pr)
        Me.RBkr.Controls.Add(Me.WR7kr)
        Me.RBkr.Controls.Add(Me.WR7recrat)
        Me.RBkr.Controls.Add(Me.WR7run)
        Me.RBkr.Controls.Add(Me.WR6pr)
        Me.RBkr.Controls.Add(Me.WR6kr)
        Me.RBkr.Controls.Add(Me.WR6recrat)
        Me.RBkr.Controls.Add(Me.WR6run)
        Me.RBkr.Controls.Add(Me.WR5pr)
        Me.RBkr.Controls.Add(Me.WR5kr)
        Me.RBkr.Controls.Add(Me.WR5recrat)
        Me.RBkr.Controls.Add(Me.WR5run)
        Me.RBkr.Controls.Add(Me.WR4pr)
        Me.RBkr.Controls.Add(Me.WR4kr)
        Me.RBkr.Controls.Add(Me.WR4recrat)
        Me.RBkr.Controls.Add(Me.WR4run)
        Me.RBkr.Controls.Add(Me.WR3pr)
        Me.RBkr.Controls.Add(Me.WR3kr)
        Me.RBkr.Controls.Add(Me.WR3recrat)
        Me.RBkr.Controls.Add(Me.WR3run)
        Me.RBkr.Controls.Add(Me.WR2pr)
        Me.RBkr.Controls.Add(Me.WR2kr)
        Me.RBkr.Controls.Add(Me.WR2recrat)
        Me.RBkr.Controls.Add(Me.WR2run)
        Me.RBkr.Controls.Add(Me.WR1pr)
        Me.RBkr.Controls.Add(Me.WR1kr)
        Me.RBkr.Controls.Add(Me.WR1recrat)
        Me.RBkr.Controls.Add(Me.WR1run)
        Me.RBkr.Controls.Add(Me.RB5pr)
        Me.RBkr.Controls.Add(Me.RB5kr)
        Me.RBkr.Controls.Add(Me.RB5recrat)
        Me.RBkr.Controls.Add(Me.RB5run)
        Me.RBkr.Controls.Add(Me.RB4pr)
        Me.RBkr.Controls.Add(Me.RB4kr)
        Me.RBkr.Controls.Add(Me.RB4recrat)
        Me.RBkr.Controls.Add(Me.RB4run)
        Me.RBkr.Controls.Add(Me.RB3pr)
        Me.RBkr.Controls.Add(Me.RB3kr)
        Me.RBkr.Controls.Add(Me.RB3recrat)
        Me.RBkr.Controls.Add(Me.RB3run)
        Me.RBkr.Controls.Add(Me.RB2pr)
        Me.RBkr.Controls.Add(Me.RB2kr)
        Me.RBkr.Controls.Add(Me.RB2recrat)
        Me.RBkr.Controls.Add(Me.RB2run)
        Me.RBkr.Controls.Add(Me.RB1pr)
        Me.RBkr.Controls.Add(Me.RB1kr)
        Me.RBkr.Controls.Add(Me.RB1recrat)
        Me.RBkr.Controls.Add(Me.RB1run)
        Me.RBkr.Controls.Add(Me.QB4run)
        Me.RBkr.Controls.Add(Me.QB4Aud)
        Me.RBkr.Controls.Add(Me.QB4pass)
        Me.RBkr.Controls.Add(Me.QB3run)
        Me.RBkr.Controls.Add(Me.QB3Aud)
        Me.RBkr.Controls.Add(Me.QB3pass)
        Me.RBkr.Controls.Add(Me.QB2run)
        Me.RBkr.Controls.Add(Me.QB2Aud)
        Me.RBkr.Controls.Add(Me.QB2pass)
        Me.RBkr.Controls.Add(Me.QB1run)
        Me.RBkr.Controls.Add(Me.QB1Aud)
        Me.RBkr.Controls.Add(Me.QB1pass)
        Me.RBkr.Controls.Add(Me.Label41)
        Me.RBkr.Controls.Add(Me.Label43)
        Me.RBkr.Controls.Add(Me.Label48)
        Me.RBkr.Controls.Add(Me.Label6)
        Me.RBkr.Controls.Add(Me.CheckBox4)
        Me.RBkr.Controls.Add(Me.Label116)
        Me.RBkr.Controls.Add(Me.Label109)
        Me.RBkr.Controls.Add(Me.ONamesandStats)
        Me.RBkr.Controls.Add(Me.OStats)
        Me.RBkr.Controls.Add(Me.Label104)
        Me.RBkr.Controls.Add(Me.ONames)
        Me.RBkr.Controls.Add(Me.RBcheck5)
        Me.RBkr.Controls.Add(Me.WRcheck8)
        Me.RBkr.Controls.Add(Me.WRcheck7)
        Me.RBkr.Controls.Add(Me.WRcheck6)
        Me.RBkr.Controls.Add(Me.WRcheck5)
        Me.RBkr.Controls.Add(Me.WRcheck4)
        Me.RBkr.Controls.Add(Me.WRcheck3)
        Me.RBkr.Controls.Add(Me.WRcheck2)
        Me.RBkr.Controls.Add(Me.WRcheck1)
        Me.RBkr.Controls.Add(Me.RBcheck4)
        Me.RBkr.Controls.Add(Me.RBcheck3)
        Me.RBkr.Controls.Add(Me.RBcheck2)
        Me.RBkr.Controls.Add(Me.RBcheck1)
        Me.RBkr.Controls.Add(Me.QBcheck4)
        Me.RBkr.Controls.Add(Me.QBcheck3)
        Me.RBkr.Controls.Add(Me.QBcheck2)
        Me.RBkr.Controls.Add(Me.QBcheck1)
        Me.RBkr.Controls.Add(Me.TempLabel)
        Me.RBkr.Controls.Add(Me.WR7exp)
        Me.RBkr.Controls.Add(Me.WR8exp)
        Me.RBkr.Controls.Add(Me.WR6exp)
        Me.RBkr.Controls.Add(Me.WR4exp)
        Me.RBkr.Controls.Add(Me.WR5exp)
        Me.RBkr.Controls.Add(Me.Label95)
        Me.RBkr.Controls.Add(Me.WR1exp)
        Me.RBkr.Controls.Add(Me.WR2exp)
        Me.RBkr.Controls.Add(Me.WR3exp)
        Me.RBkr.Controls.Add(Me.RB4exp)
        Me.RBkr.Controls.Add(Me.RB5exp)
        Me.RBkr.Controls.Add(Me.Label96)
        Me.RBkr.Controls.Add(Me.RB1exp)
        Me.RBkr.Controls.Add(Me.RB2exp)
        Me.RBkr.Controls.Add(Me.RB3exp)
        Me.RBkr.Controls.Add(Me.QB4exp)
        Me.RBkr.Controls.Add(Me.Label94)
        Me.RBkr.Controls.Add(Me.QB1exp)
        Me.RBkr.Controls.Add(Me.QB2exp)
        Me.RBkr.Controls.Add(Me.QB3exp)
        Me.RBkr.Controls.Add(Me.WR7rec)
        Me.RBkr.Controls.Add(Me.WR8rec)
        Me.RBkr.Controls.Add(Me.WR8style)
        Me.RBkr.Controls.Add(Me.WR7style)
        Me.RBkr.Controls.Add(Me.WR7fml)
        Me.RBkr.Controls.Add(Me.WR8fml)
        Me.RBkr.Controls.Add(Me.WR8notes)
        Me.RBkr.Controls.Add(Me.WR7notes)
        Me.RBkr.Controls.Add(Me.WR7name)
        Me.RBkr.Controls.Add(Me.WR7car)
        Me.RBkr.Controls.Add(Me.WR8name)
        Me.RBkr.Controls.Add(Me.WR8car)
        Me.RBkr.Controls.Add(Me.WR6rec)
        Me.RBkr.Controls.Add(Me.WR6style)
        Me.RBkr.Controls.Add(Me.WR6fml)
        Me.RBkr.Controls.Add(Me.WR6notes)
        Me.RBkr.Controls.Add(Me.WR6name)
        Me.RBkr.Controls.Add(Me.WR6car)
        Me.RBkr.Controls.Add(Me.WR4rec)
        Me.RBkr.Controls.Add(Me.WR5rec)
        Me.RBkr.Controls.Add(Me.WR5style)
        Me.RBkr.Controls.Add(Me.WR4style)
        Me.RBkr.Controls.Add(Me.WR4fml)
        Me.RBkr.Controls.Add(Me.WR5fml)
        Me.RBkr.Controls.Add(Me.WR5notes)
        Me.RBkr.Controls.Add(Me.WR4notes)
        Me.RBkr.Controls.Add(Me.WR4name)
        Me.RBkr.Controls.Add(Me.WR4car)
        Me.RBkr.Controls.Add(Me.WR5name)
        Me.RBkr.Controls.Add(Me.WR5car)
        Me.RBkr.Controls.Add(Me.Label57)
        Me.RBkr.Controls.Add(Me.WR1rec)
        Me.RBkr.Controls.Add(Me.WR2rec)
        Me.RBkr.Controls.Add(Me.WR3rec)
        Me.RBkr.Controls.Add(Me.WR3style)
        Me.RBkr.Controls.Add(Me.WR2style)
        Me.RBkr.Controls.Add(Me.Label114)
        Me.RBkr.Controls.Add(Me.WR1style)
        Me.RBkr.Controls.Add(Me.Label125)
        Me.RBkr.Controls.Add(Me.WR1fml)
        Me.RBkr.Controls.Add(Me.WR2fml)
        Me.RBkr.Controls.Add(Me.WR3fml)
        Me.RBkr.Controls.Add(Me.Label126)
        Me.RBkr.Controls.Add(Me.Label128)
        Me.RBkr.Controls.Add(Me.WR3notes)
        Me.RBkr.Controls.Add(Me.WR2notes)
        Me.RBkr.Controls.Add(Me.WR1notes)
        Me.RBkr.Controls.Add(Me.Label129)
        Me.RBkr.Controls.Add(Me.WR1name)
        Me.RBkr.Controls.Add(Me.WR1car)
        Me.RBkr.Controls.Add(Me.WR2name)
        Me.RBkr.Controls.Add(Me.WR2car)
        Me.RBkr.Controls.Add(Me.WR3name)
        Me.RBkr.Controls.Add(Me.WR3car)
        Me.RBkr.Controls.Add(Me.RB4rec)
        Me.RBkr.Controls.Add(Me.RB5rec)
        Me.RBkr.Controls.Add(Me.RB5style)
        Me.RBkr.Controls.Add(Me.RB4style)
        Me.RBkr.Controls.Add(Me.RB4fml)
        Me.RBkr.Controls.Add(Me.RB5fml)
        Me.RBkr.Controls.Add(Me.RB5notes)
        Me.RBkr.Controls.Add(Me.RB4notes)
        Me.RBkr.Controls.Add(Me.RB4name)
        Me.RBkr.Controls.Add(Me.RB4car)
        Me.RBkr.Controls.Add(Me.RB5name)
        Me.RBkr.Controls.Add(Me.RB5car)
        Me.RBkr.Controls.Add(Me.Label124)
        Me.RBkr.Controls.Add(Me.Label122)
        Me.RBkr.Controls.Add(Me.Label113)
        Me.RBkr.Controls.Add(Me.Label120)
        Me.RBkr.Controls.Add(Me.RB1rec)
        Me.RBkr.Controls.Add(Me.RB2rec)
        Me.RBkr.Controls.Add(Me.RB3rec)
        Me.RBkr.Controls.Add(Me.RB3style)
        Me.RBkr.Controls.Add(Me.RB2style)
        Me.RBkr.Controls.Add(Me.Label56)
        Me.RBkr.Controls.Add(Me.RB1style)
        Me.RBkr.Controls.Add(Me.Label53)
        Me.RBkr.Controls.Add(Me.RB1fml)
        Me.RBkr.Controls.Add(Me.RB2fml)
        Me.RBkr.Controls.Add(Me.RB3fml)
        Me.RBkr.Controls.Add(Me.QB4mob)
        Me.RBkr.Controls.Add(Me.QB3mob)
        Me.RBkr.Controls.Add(Me.QB3car)
        Me.RBkr.Controls.Add(Me.QB4car)
        Me.RBkr.Controls.Add(Me.QB4notes)
        Me.RBkr.Controls.Add(Me.QB3notes)
        Me.RBkr.Controls.Add(Me.QB3name)
        Me.RBkr.Controls.Add(Me.QB4name)
        Me.RBkr.Controls.Add(Me.QB2mob)
        Me.RBkr.Controls.Add(Me.QB1mob)
        Me.RBkr.Controls.Add(Me.Label55)
        Me.RBkr.Controls.Add(Me.Label21)
        Me.RBkr.Controls.Add(Me.Label52)
        Me.RBkr.Controls.Add(Me.QB1car)
        Me.RBkr.Controls.Add(Me.QB2car)
        Me.RBkr.Controls.Add(Me.Label47)
        Me.RBkr.Controls.Add(Me.Label46)
        Me.RBkr.Controls.Add(Me.Label45)
        Me.RBkr.Controls.Add(Me.Label44)
        Me.RBkr.Controls.Add(Me.Label42)
        Me.RBkr.Controls.Add(Me.Label40)
        Me.RBkr.Controls.Add(Me.RB3notes)
        Me.RBkr.Controls.Add(Me.RB2notes)
        Me.RBkr.Controls.Add(Me.RB1notes)
        Me.RBkr.Controls.Add(Me.QB2notes)
        Me.RBkr.Controls.Add(Me.QB1notes)
        Me.RBkr.Controls.Add(Me.QB1name)
        Me.RBkr.Controls.Add(Me.Label5)
        Me.RBkr.Controls.Add(Me.QB2name)
        Me.RBkr.Controls.Add(Me.Label4)
        Me.RBkr.Controls.Add(Me.RB1name)
        Me.RBkr.Controls.Add(Me.RB1car)
        Me.RBkr.Controls.Add(Me.RB2name)
        Me.RBkr.Controls.Add(Me.RB2car)
        Me.RBkr.Controls.Add(Me.RB3name)
        Me.RBkr.Controls.Add(Me.RB3car)
        Me.RBkr.Location = New System.Drawing.Point(4, 28)
        Me.RBkr.Margin = New System.Windows.Forms.Padding(4)
        Me.RBkr.Name = "RBkr"
        Me.RBkr.Padding = New System.Windows.Forms.Padding(4)
        Me.RBkr.Size = New System.Drawing.Size(1063, 518)
        Me.RBkr.TabIndex = 1
        Me.RBkr.Text = "     OFFENSE - I     "
        '
        'WR8pr
        '
        Me.WR8pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR8pr.FormattingEnabled = True
        Me.WR8pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR8pr.Location = New System.Drawing.Point(723, 473)
        Me.WR8pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8pr.Name = "WR8pr"
        Me.WR8pr.Size = New System.Drawing.Size(75, 24)
        Me.WR8pr.TabIndex = 172
        '
        'WR8kr
        '
        Me.WR8kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR8kr.FormattingEnabled = True
        Me.WR8kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR8kr.Location = New System.Drawing.Point(639, 473)
        Me.WR8kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8kr.Name = "WR8kr"
        Me.WR8kr.Size = New System.Drawing.Size(75, 24)
        Me.WR8kr.TabIndex = 171
        '
        'WR8recrat
        '
        Me.WR8recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR8recrat.FormattingEnabled = True
        Me.WR8recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR8recrat.Location = New System.Drawing.Point(543, 473)
        Me.WR8recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8recrat.Name = "WR8recrat"
        Me.WR8recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR8recrat.TabIndex = 170
        '
        'WR8run
        '
        Me.WR8run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR8run.FormattingEnabled = True
        Me.WR8run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR8run.Location = New System.Drawing.Point(276, 473)
        Me.WR8run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR8run.Name = "WR8run"
        Me.WR8run.Size = New System.Drawing.Size(75, 24)
        Me.WR8run.TabIndex = 166
        '
        'WR7pr
        '
        Me.WR7pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR7pr.FormattingEnabled = True
        Me.WR7pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR7pr.Location = New System.Drawing.Point(723, 447)
        Me.WR7pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7pr.Name = "WR7pr"
        Me.WR7pr.Size = New System.Drawing.Size(75, 24)
        Me.WR7pr.TabIndex = 161
        '
        'WR7kr
        '
        Me.WR7kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR7kr.FormattingEnabled = True
        Me.WR7kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR7kr.Location = New System.Drawing.Point(639, 447)
        Me.WR7kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7kr.Name = "WR7kr"
        Me.WR7kr.Size = New System.Drawing.Size(75, 24)
        Me.WR7kr.TabIndex = 160
        '
        'WR7recrat
        '
        Me.WR7recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR7recrat.FormattingEnabled = True
        Me.WR7recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR7recrat.Location = New System.Drawing.Point(543, 447)
        Me.WR7recrat.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7recrat.Name = "WR7recrat"
        Me.WR7recrat.Size = New System.Drawing.Size(75, 24)
        Me.WR7recrat.TabIndex = 159
        '
        'WR7run
        '
        Me.WR7run.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR7run.FormattingEnabled = True
        Me.WR7run.Items.AddRange(New Object() {"100", "99", "98", "97", "96", "95", "94", "93", "92", "91", "90", "89", "88", "87", "86", "85", "84", "83", "82", "81", "80", "79", "78", "77", "76", "75", "74", "73", "72", "71", "70"})
        Me.WR7run.Location = New System.Drawing.Point(276, 447)
        Me.WR7run.Margin = New System.Windows.Forms.Padding(4)
        Me.WR7run.Name = "WR7run"
        Me.WR7run.Size = New System.Drawing.Size(75, 24)
        Me.WR7run.TabIndex = 155
        '
        'WR6pr
        '
        Me.WR6pr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR6pr.FormattingEnabled = True
        Me.WR6pr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR6pr.Location = New System.Drawing.Point(723, 421)
        Me.WR6pr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6pr.Name = "WR6pr"
        Me.WR6pr.Size = New System.Drawing.Size(75, 24)
        Me.WR6pr.TabIndex = 150
        '
        'WR6kr
        '
        Me.WR6kr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR6kr.FormattingEnabled = True
        Me.WR6kr.Items.AddRange(New Object() {"100", "90", "85", "80", "70", ""})
        Me.WR6kr.Location = New System.Drawing.Point(639, 421)
        Me.WR6kr.Margin = New System.Windows.Forms.Padding(4)
        Me.WR6kr.Name = "WR6kr"
        Me.WR6kr.Size = New System.Drawing.Size(75, 24)
        Me.WR6kr.TabIndex = 149
        '
        'WR6recrat
        '
        Me.WR6recrat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WR6recrat.FormattingEnabled = True
        Me.WR6recrat.Items.AddRange(New Object() {"100", "95", "90", "85", "80", "75", "70"})
        Me.WR6recrat.Location = New System.Drawing.Point(543, 421)
    End Sub
End Class
