Partial Class TeamDeveloper
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeamDeveloper))
        Me.K2midmade.Size = New System.Drawing.Size(24, 20)
        Me.K2midmade.TabIndex = 463
        Me.K2midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2midatt.Location = New System.Drawing.Point(401, 77)
        Me.K2midatt.Name = "K2midatt"
        Me.K2midatt.Size = New System.Drawing.Size(24, 20)
        Me.K2midatt.TabIndex = 464
        Me.K2midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2notes.Location = New System.Drawing.Point(613, 77)
        Me.K2notes.Name = "K2notes"
        Me.K2notes.Size = New System.Drawing.Size(150, 20)
        Me.K2notes.TabIndex = 469
        Me.K2tb.Location = New System.Drawing.Point(578, 77)
        Me.K2tb.Name = "K2tb"
        Me.K2tb.Size = New System.Drawing.Size(28, 20)
        Me.K2tb.TabIndex = 468
        Me.K2tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2name.Enabled = False
        Me.K2name.Location = New System.Drawing.Point(23, 77)
        Me.K2name.Name = "K2name"
        Me.K2name.Size = New System.Drawing.Size(150, 20)
        Me.K2name.TabIndex = 458
        Me.K2shmade.Location = New System.Drawing.Point(288, 77)
        Me.K2shmade.Name = "K2shmade"
        Me.K2shmade.Size = New System.Drawing.Size(24, 20)
        Me.K2shmade.TabIndex = 461
        Me.K2shmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2shatt.Location = New System.Drawing.Point(315, 77)
        Me.K2shatt.Name = "K2shatt"
        Me.K2shatt.Size = New System.Drawing.Size(24, 20)
        Me.K2shatt.TabIndex = 462
        Me.K2shatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2lg.Location = New System.Drawing.Point(548, 77)
        Me.K2lg.Name = "K2lg"
        Me.K2lg.Size = New System.Drawing.Size(24, 20)
        Me.K2lg.TabIndex = 467
        Me.K2lg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2p.Location = New System.Drawing.Point(178, 77)
        Me.K2p.Name = "K2p"
        Me.K2p.Size = New System.Drawing.Size(28, 20)
        Me.K2p.TabIndex = 459
        Me.K2p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K2pyds.Location = New System.Drawing.Point(210, 77)
        Me.K2pyds.Name = "K2pyds"
        Me.K2pyds.Size = New System.Drawing.Size(38, 20)
        Me.K2pyds.TabIndex = 460
        Me.K2pyds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label84.Location = New System.Drawing.Point(580, 42)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(27, 12)
        Me.Label84.TabIndex = 403
        Me.Label84.Text = "TB%"
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label81.Location = New System.Drawing.Point(457, 29)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(89, 12)
        Me.Label81.TabIndex = 402
        Me.Label81.Text = "50y+ Field Goals"
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label82.Location = New System.Drawing.Point(486, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(28, 12)
        Me.Label82.TabIndex = 401
        Me.Label82.Text = "FGA"
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label83.Location = New System.Drawing.Point(458, 42)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 12)
        Me.Label83.TabIndex = 400
        Me.Label83.Text = "FGM"
        Me.K1lgmade.Location = New System.Drawing.Point(461, 55)
        Me.K1lgmade.Name = "K1lgmade"
        Me.K1lgmade.Size = New System.Drawing.Size(24, 20)
        Me.K1lgmade.TabIndex = 452
        Me.K1lgmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K1lgatt.Location = New System.Drawing.Point(488, 55)
        Me.K1lgatt.Name = "K1lgatt"
        Me.K1lgatt.Size = New System.Drawing.Size(24, 20)
        Me.K1lgatt.TabIndex = 453
        Me.K1lgatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label76.Location = New System.Drawing.Point(371, 29)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(63, 12)
        Me.Label76.TabIndex = 397
        Me.Label76.Text = "30-49y FGs"
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label77.Location = New System.Drawing.Point(399, 42)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(28, 12)
        Me.Label77.TabIndex = 396
        Me.Label77.Text = "FGA"
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label80.Location = New System.Drawing.Point(371, 42)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(30, 12)
        Me.Label80.TabIndex = 395
        Me.Label80.Text = "FGM"
        Me.K1midmade.Location = New System.Drawing.Point(374, 55)
        Me.K1midmade.Name = "K1midmade"
        Me.K1midmade.Size = New System.Drawing.Size(24, 20)
        Me.K1midmade.TabIndex = 450
        Me.K1midmade.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.K1midatt.Location = New System.Drawing.Point(401, 55)
        Me.K1midatt.Name = "K1midatt"
        Me.K1midatt.Size = New System.Drawing.Size(24, 20)
        Me.K1midatt.TabIndex = 451
        Me.K1midatt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label115.Location = New System.Drawing.Point(22, 175)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(596, 13)
        Me.Label115.TabIndex = 391
        Me.Label115.Text = "Kick and punt returners should only be listed here if they are not found in the o" & _
        "ffense/defense sections."
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label111.Location = New System.Drawing.Point(286, 29)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(57, 12)
        Me.Label111.TabIndex = 389
        Me.Label111.Text = "0-29y FGs"
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label98.Location = New System.Drawing.Point(622, 42)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(112, 12)
        Me.Label98.TabIndex = 173
        Me.Label98.Text = "Notes for Mouseover"
        Me.K1notes.Location = New System.Drawing.Point(613, 55)
        Me.K1notes.Name = "K1notes"
        Me.K1notes.Size = New System.Drawing.Size(150, 20)
        Me.K1notes.TabIndex = 456
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label93.Location = New System.Drawing.Point(216, 42)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(26, 12)
        Me.Label93.TabIndex = 113
        Me.Label93.Text = "YDS"
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label92.Location = New System.Drawing.Point(173, 42)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(41, 12)
        Me.Label92.TabIndex = 112
        Me.Label92.Text = "PUNTS"
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label90.Location = New System.Drawing.Point(550, 41)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(19, 12)
        Me.Label90.TabIndex = 110
        Me.Label90.Text = "LG"
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label89.Location = New System.Drawing.Point(313, 42)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(28, 12)
        Me.Label89.TabIndex = 109
        Me.Label89.Text = "FGA"
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label88.Location = New System.Drawing.Point(285, 42)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(30, 12)
        Me.Label88.TabIndex = 108
        Me.Label88.Text = "FGM"
        Me.K1tb.Location = New System.Drawing.Point(578, 55)
        Me.K1tb.Name = "K1tb"
        Me.K1tb.Size = New System.Drawing.Size(28, 20)
        Me.K1tb.TabIndex = 455
        Me.K1tb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(662, 446)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 25)
        Me.Button3.TabIndex = 541
        Me.Button3.Text = "MAIN MENU"
        Me.Button3.UseVisualStyleBackColor = True
        Me.savebutton.Enabled = False
        Me.savebutton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savebutton.Location = New System.Drawing.Point(107, 446)
        Me.savebutton.Name = "savebutton"
        Me.savebutton.Size = New System.Drawing.Size(80, 25)
        Me.savebutton.TabIndex = 539
        Me.savebutton.Text = "SAVE"
        Me.savebutton.UseVisualStyleBackColor = True
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 446)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 25)
        Me.Button2.TabIndex = 540
        Me.Button2.Text = "LOAD"
        Me.Button2.UseVisualStyleBackColor = True
        Me.developbutton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.developbutton.Location = New System.Drawing.Point(208, 446)
        Me.developbutton.Name = "developbutton"
        Me.developbutton.Size = New System.Drawing.Size(432, 25)
        Me.developbutton.TabIndex = 538
        Me.developbutton.Text = "DEVELOP"
        Me.developbutton.UseVisualStyleBackColor = True
        Me.ToolTip1.AutomaticDelay = 50
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 30
        Me.ToolTip1.ReshowDelay = 2
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(806, 471)
        Me.ControlBox = False
        Me.Controls.Add(Me.developbutton)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.savebutton)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TeamDeveloper"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Team Developer"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
