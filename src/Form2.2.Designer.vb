Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(101, 55)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(206, 24)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "Coming in Version .3"
        '
        'Button20
        '
        Me.Button20.Enabled = False
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(12, 92)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(123, 23)
        Me.Button20.TabIndex = 1
        Me.Button20.Text = "Ship Editor"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(529, 150)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(206, 24)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Coming in Version .2"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Councilor Editor"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(101, 169)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(206, 24)
        Me.Label89.TabIndex = 1
        Me.Label89.Text = "Coming in Version .2"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(529, 150)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(206, 24)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Coming in Version .2"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label109)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox9.TabIndex = 25
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Technology Unlocked"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(529, 150)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(206, 24)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "Coming in Version .2"
        '
        'DestroyPlayer_HateGroupBox
        '
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_AlienPlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_CooperatePlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_EscapePlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_ExploitPlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_DestroyPlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_AppeasePlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_SubmitPlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.DestroyPlayer_ResistPlayerHate)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label21)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label22)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label23)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label24)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label25)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label26)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label27)
        Me.DestroyPlayer_HateGroupBox.Controls.Add(Me.Label28)
        Me.DestroyPlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestroyPlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.DestroyPlayer_HateGroupBox.Name = "DestroyPlayer_HateGroupBox"
        Me.DestroyPlayer_HateGroupBox.Size = New System.Drawing.Size(879, 219)
        Me.DestroyPlayer_HateGroupBox.TabIndex = 22
        Me.DestroyPlayer_HateGroupBox.TabStop = False
        Me.DestroyPlayer_HateGroupBox.Text = "Faction Hate"
        '
        'DestroyPlayer_AlienPlayerHate
        '
        Me.DestroyPlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.DestroyPlayer_AlienPlayerHate.Name = "DestroyPlayer_AlienPlayerHate"
        Me.DestroyPlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_AlienPlayerHate.TabIndex = 17
        '
        'DestroyPlayer_CooperatePlayerHate
        '
        Me.DestroyPlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.DestroyPlayer_CooperatePlayerHate.Name = "DestroyPlayer_CooperatePlayerHate"
        Me.DestroyPlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_CooperatePlayerHate.TabIndex = 16
        '
        'DestroyPlayer_EscapePlayerHate
        '
        Me.DestroyPlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.DestroyPlayer_EscapePlayerHate.Name = "DestroyPlayer_EscapePlayerHate"
        Me.DestroyPlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_EscapePlayerHate.TabIndex = 15
        '
        'DestroyPlayer_ExploitPlayerHate
        '
        Me.DestroyPlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.DestroyPlayer_ExploitPlayerHate.Name = "DestroyPlayer_ExploitPlayerHate"
        Me.DestroyPlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_ExploitPlayerHate.TabIndex = 14
        '
        'DestroyPlayer_DestroyPlayerHate
        '
        Me.DestroyPlayer_DestroyPlayerHate.Enabled = False
        Me.DestroyPlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.DestroyPlayer_DestroyPlayerHate.Name = "DestroyPlayer_DestroyPlayerHate"
        Me.DestroyPlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.DestroyPlayer_DestroyPlayerHate.TabIndex = 13
        '
        'DestroyPlayer_AppeasePlayerHate
        '
        Me.DestroyPlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.DestroyPlayer_AppeasePlayerHate.Name = "DestroyPlayer_AppeasePlayerHate"
        Me.DestroyPlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.DestroyPlayer_AppeasePlayerHate.TabIndex = 12
        '
        'DestroyPlayer_SubmitPlayerHate
        '
        Me.DestroyPlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.DestroyPlayer_SubmitPlayerHate.Name = "DestroyPlayer_SubmitPlayerHate"
        Me.DestroyPlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.DestroyPlayer_SubmitPlayerHate.TabIndex = 11
        '
        'DestroyPlayer_ResistPlayerHate
        '
        Me.DestroyPlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.DestroyPlayer_ResistPlayerHate.Name = "DestroyPlayer_ResistPlayerHate"
        Me.DestroyPlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.DestroyPlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(42, 172)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 20)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Humanity First:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(529, 172)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 20)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Aliens"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(529, 127)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(106, 20)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "The Academy"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(529, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 20)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Project Exodus"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(529, 36)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(102, 20)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "The Initiative:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(42, 127)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 20)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Protectorate"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(42, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 20)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Servants"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(42, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(93, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Resistance:"
        '
        'DestroyPlayer_ResGroupBox
        '
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Antimatter)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label162)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Exotics)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Fissiles)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_NobleMetals)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_BaseMetals)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Volatiles)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Water)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Boost)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Operations)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Influence)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.DestroyPlayer_Money)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label31)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label32)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label33)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label34)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label35)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label36)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label37)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label38)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label39)
        Me.DestroyPlayer_ResGroupBox.Controls.Add(Me.Label40)
        Me.DestroyPlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DestroyPlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.DestroyPlayer_ResGroupBox.Name = "DestroyPlayer_ResGroupBox"
        Me.DestroyPlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.DestroyPlayer_ResGroupBox.TabIndex = 21
        Me.DestroyPlayer_ResGroupBox.TabStop = False
        Me.DestroyPlayer_ResGroupBox.Text = "Resources:"
        '
        'DestroyPlayer_Antimatter
        '
        Me.DestroyPlayer_Antimatter.Location = New System.Drawing.Point(224, 212)
        Me.DestroyPlayer_Antimatter.Name = "DestroyPlayer_Antimatter"
        Me.DestroyPlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Antimatter.TabIndex = 25
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(42, 218)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(87, 20)
        Me.Label162.TabIndex = 24
        Me.Label162.Text = "Antimatter:"
        '
        'DestroyPlayer_Exotics
        '
        Me.DestroyPlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.DestroyPlayer_Exotics.Name = "DestroyPlayer_Exotics"
        Me.DestroyPlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Exotics.TabIndex = 19
        '
        'DestroyPlayer_Fissiles
        '
        Me.DestroyPlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.DestroyPlayer_Fissiles.Name = "DestroyPlayer_Fissiles"
        Me.DestroyPlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Fissiles.TabIndex = 18
        '
        'DestroyPlayer_NobleMetals
        '
        Me.DestroyPlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.DestroyPlayer_NobleMetals.Name = "DestroyPlayer_NobleMetals"
        Me.DestroyPlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_NobleMetals.TabIndex = 17
        '
        'DestroyPlayer_BaseMetals
        '
        Me.DestroyPlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.DestroyPlayer_BaseMetals.Name = "DestroyPlayer_BaseMetals"
        Me.DestroyPlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_BaseMetals.TabIndex = 16
        '
        'DestroyPlayer_Volatiles
        '
        Me.DestroyPlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.DestroyPlayer_Volatiles.Name = "DestroyPlayer_Volatiles"
        Me.DestroyPlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Volatiles.TabIndex = 15
        '
        'DestroyPlayer_Water
        '
        Me.DestroyPlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.DestroyPlayer_Water.Name = "DestroyPlayer_Water"
        Me.DestroyPlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Water.TabIndex = 14
        '
        'DestroyPlayer_Boost
        '
        Me.DestroyPlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.DestroyPlayer_Boost.Name = "DestroyPlayer_Boost"
        Me.DestroyPlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Boost.TabIndex = 13
        '
        'DestroyPlayer_Operations
        '
        Me.DestroyPlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.DestroyPlayer_Operations.Name = "DestroyPlayer_Operations"
        Me.DestroyPlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Operations.TabIndex = 12
        '
        'DestroyPlayer_Influence
        '
        Me.DestroyPlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.DestroyPlayer_Influence.Name = "DestroyPlayer_Influence"
        Me.DestroyPlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Influence.TabIndex = 11
        '
        'DestroyPlayer_Money
        '
        Me.DestroyPlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.DestroyPlayer_Money.Name = "DestroyPlayer_Money"
        Me.DestroyPlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.DestroyPlayer_Money.TabIndex = 10
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(42, 169)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 20)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "Boost:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(529, 259)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 20)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Exotics:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(529, 218)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 20)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Fissiles:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(529, 172)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(105, 20)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "Noble Metals:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(529, 127)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(101, 20)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "Base Metals:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(529, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(73, 20)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Volatiles:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(529, 36)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(56, 20)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Water:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(42, 127)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(91, 20)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Operations:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(42, 80)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 20)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Influence:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(42, 36)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 20)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Money:"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.ExploitPlayer_HateGroupBox)
        Me.TabPage5.Controls.Add(Me.ExploitPlayer_ResGroupBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "The Initiative"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.Button13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Button14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Other Faction Options"
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(270, 121)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(135, 23)
        Me.Button9.TabIndex = 7
        Me.Button9.Text = "Globe Deployment"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(270, 92)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(135, 23)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "Globe Editor"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(141, 121)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(123, 23)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "Hab Deployment"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Enabled = False
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(141, 92)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(123, 23)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = "Hab Editor"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(12, 121)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(123, 23)
        Me.Button13.TabIndex = 3
        Me.Button13.Text = "Ship Deployment"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(101, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(206, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Coming in Version .3"
        '
        'Button14
        '
        Me.Button14.Enabled = False
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(12, 92)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(123, 23)
        Me.Button14.TabIndex = 1
        Me.Button14.Text = "Ship Editor"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(529, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(206, 24)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Coming in Version .2"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox5.TabIndex = 26
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Councilor Editor"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(101, 169)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(206, 24)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Coming in Version .2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(529, 150)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(206, 24)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Coming in Version .2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Technology Unlocked"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(529, 150)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(206, 24)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Coming in Version .2"
        '
        'ExploitPlayer_HateGroupBox
        '
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_AlienPlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_CooperatePlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_EscapePlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_ExploitPlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_DestroyPlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_AppeasePlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_SubmitPlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.ExploitPlayer_ResistPlayerHate)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label41)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label42)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label43)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label44)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label45)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label46)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label47)
        Me.ExploitPlayer_HateGroupBox.Controls.Add(Me.Label48)
        Me.ExploitPlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExploitPlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.ExploitPlayer_HateGroupBox.Name = "ExploitPlayer_HateGroupBox"
        Me.ExploitPlayer_HateGroupBox.Size = New System.Drawing.Size(879, 219)
        Me.ExploitPlayer_HateGroupBox.TabIndex = 22
        Me.ExploitPlayer_HateGroupBox.TabStop = False
        Me.ExploitPlayer_HateGroupBox.Text = "Faction Hate"
        '
        'ExploitPlayer_AlienPlayerHate
        '
        Me.ExploitPlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.ExploitPlayer_AlienPlayerHate.Name = "ExploitPlayer_AlienPlayerHate"
        Me.ExploitPlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_AlienPlayerHate.TabIndex = 17
        '
        'ExploitPlayer_CooperatePlayerHate
        '
        Me.ExploitPlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.ExploitPlayer_CooperatePlayerHate.Name = "ExploitPlayer_CooperatePlayerHate"
        Me.ExploitPlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_CooperatePlayerHate.TabIndex = 16
        '
        'ExploitPlayer_EscapePlayerHate
        '
        Me.ExploitPlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.ExploitPlayer_EscapePlayerHate.Name = "ExploitPlayer_EscapePlayerHate"
        Me.ExploitPlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_EscapePlayerHate.TabIndex = 15
        '
        'ExploitPlayer_ExploitPlayerHate
        '
        Me.ExploitPlayer_ExploitPlayerHate.Enabled = False
        Me.ExploitPlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.ExploitPlayer_ExploitPlayerHate.Name = "ExploitPlayer_ExploitPlayerHate"
        Me.ExploitPlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_ExploitPlayerHate.TabIndex = 14
        '
        'ExploitPlayer_DestroyPlayerHate
        '
        Me.ExploitPlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.ExploitPlayer_DestroyPlayerHate.Name = "ExploitPlayer_DestroyPlayerHate"
        Me.ExploitPlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ExploitPlayer_DestroyPlayerHate.TabIndex = 13
        '
        'ExploitPlayer_AppeasePlayerHate
        '
        Me.ExploitPlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.ExploitPlayer_AppeasePlayerHate.Name = "ExploitPlayer_AppeasePlayerHate"
        Me.ExploitPlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ExploitPlayer_AppeasePlayerHate.TabIndex = 12
        '
        'ExploitPlayer_SubmitPlayerHate
        '
        Me.ExploitPlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.ExploitPlayer_SubmitPlayerHate.Name = "ExploitPlayer_SubmitPlayerHate"
        Me.ExploitPlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ExploitPlayer_SubmitPlayerHate.TabIndex = 11
        '
        'ExploitPlayer_ResistPlayerHate
        '
        Me.ExploitPlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.ExploitPlayer_ResistPlayerHate.Name = "ExploitPlayer_ResistPlayerHate"
        Me.ExploitPlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ExploitPlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(42, 172)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(115, 20)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Humanity First:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(529, 172)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(52, 20)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "Aliens"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(529, 127)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(106, 20)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "The Academy"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(529, 80)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(115, 20)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Project Exodus"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(529, 36)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(102, 20)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "The Initiative:"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(42, 127)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(97, 20)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "Protectorate"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(42, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 20)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Servants"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(42, 36)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(93, 20)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Resistance:"
        '
        'ExploitPlayer_ResGroupBox
        '
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Antimatter)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label163)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Exotics)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Fissiles)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_NobleMetals)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_BaseMetals)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Volatiles)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Water)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Boost)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Operations)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Influence)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.ExploitPlayer_Money)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label51)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label52)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label53)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label54)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label55)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label56)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label57)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label58)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label59)
        Me.ExploitPlayer_ResGroupBox.Controls.Add(Me.Label60)
        Me.ExploitPlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExploitPlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.ExploitPlayer_ResGroupBox.Name = "ExploitPlayer_ResGroupBox"
        Me.ExploitPlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.ExploitPlayer_ResGroupBox.TabIndex = 21
        Me.ExploitPlayer_ResGroupBox.TabStop = False
        Me.ExploitPlayer_ResGroupBox.Text = "Resources:"
        '
        'ExploitPlayer_Antimatter
        '
        Me.ExploitPlayer_Antimatter.Location = New System.Drawing.Point(224, 209)
        Me.ExploitPlayer_Antimatter.Name = "ExploitPlayer_Antimatter"
        Me.ExploitPlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Antimatter.TabIndex = 25
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(42, 218)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(87, 20)
        Me.Label163.TabIndex = 24
        Me.Label163.Text = "Antimatter:"
        '
        'ExploitPlayer_Exotics
        '
        Me.ExploitPlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.ExploitPlayer_Exotics.Name = "ExploitPlayer_Exotics"
        Me.ExploitPlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Exotics.TabIndex = 19
        '
        'ExploitPlayer_Fissiles
        '
        Me.ExploitPlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.ExploitPlayer_Fissiles.Name = "ExploitPlayer_Fissiles"
        Me.ExploitPlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Fissiles.TabIndex = 18
        '
        'ExploitPlayer_NobleMetals
        '
        Me.ExploitPlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.ExploitPlayer_NobleMetals.Name = "ExploitPlayer_NobleMetals"
        Me.ExploitPlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_NobleMetals.TabIndex = 17
        '
        'ExploitPlayer_BaseMetals
        '
        Me.ExploitPlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.ExploitPlayer_BaseMetals.Name = "ExploitPlayer_BaseMetals"
        Me.ExploitPlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_BaseMetals.TabIndex = 16
        '
        'ExploitPlayer_Volatiles
        '
        Me.ExploitPlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.ExploitPlayer_Volatiles.Name = "ExploitPlayer_Volatiles"
        Me.ExploitPlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Volatiles.TabIndex = 15
        '
        'ExploitPlayer_Water
        '
        Me.ExploitPlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.ExploitPlayer_Water.Name = "ExploitPlayer_Water"
        Me.ExploitPlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Water.TabIndex = 14
        '
        'ExploitPlayer_Boost
        '
        Me.ExploitPlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.ExploitPlayer_Boost.Name = "ExploitPlayer_Boost"
        Me.ExploitPlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Boost.TabIndex = 13
        '
        'ExploitPlayer_Operations
        '
        Me.ExploitPlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.ExploitPlayer_Operations.Name = "ExploitPlayer_Operations"
        Me.ExploitPlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Operations.TabIndex = 12
        '
        'ExploitPlayer_Influence
        '
        Me.ExploitPlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.ExploitPlayer_Influence.Name = "ExploitPlayer_Influence"
        Me.ExploitPlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Influence.TabIndex = 11
        '
        'ExploitPlayer_Money
        '
        Me.ExploitPlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.ExploitPlayer_Money.Name = "ExploitPlayer_Money"
        Me.ExploitPlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.ExploitPlayer_Money.TabIndex = 10
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(42, 169)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 20)
        Me.Label51.TabIndex = 9
        Me.Label51.Text = "Boost:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(529, 259)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 20)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "Exotics:"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(529, 218)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 20)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Fissiles:"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(529, 172)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(105, 20)
        Me.Label54.TabIndex = 6
        Me.Label54.Text = "Noble Metals:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(529, 127)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(101, 20)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "Base Metals:"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(529, 80)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(73, 20)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "Volatiles:"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(529, 36)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(56, 20)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "Water:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(42, 127)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(91, 20)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Operations:"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(42, 80)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(79, 20)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "Influence:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(42, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 20)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Money:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.SubmitPlayer_HateGroupBox)
        Me.TabPage3.Controls.Add(Me.SubmitPlayer_ResGroupBox)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "The Servants"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Label172)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Label171)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(918, 378)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Other Faction Options"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(270, 121)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(135, 23)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Globe Deployment"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(270, 92)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(135, 23)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "Globe Editor"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(141, 121)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(123, 23)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Hab Deployment"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(141, 92)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(123, 23)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Hab Editor"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(12, 121)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(123, 23)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Ship Deployment"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(101, 55)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(206, 24)
        Me.Label172.TabIndex = 2
        Me.Label172.Text = "Coming in Version .3"
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(12, 92)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(123, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Ship Editor"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(529, 150)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(206, 24)
        Me.Label171.TabIndex = 0
        Me.Label171.Text = "Coming in Version .2"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label170)
        Me.GroupBox2.Controls.Add(Me.Label169)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(918, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Councilor Editor"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(101, 169)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(206, 24)
        Me.Label170.TabIndex = 1
        Me.Label170.Text = "Coming in Version .2"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(529, 150)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(206, 24)
        Me.Label169.TabIndex = 0
        Me.Label169.Text = "Coming in Version .2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(18, 559)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Technology Unlocked"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(529, 150)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(206, 24)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "Coming in Version .2"
        '
        'SubmitPlayer_HateGroupBox
        '
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_AlienPlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_CooperatePlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_EscapePlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_ExploitPlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_DestroyPlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_AppeasePlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_SubmitPlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.SubmitPlayer_ResistPlayerHate)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label61)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label62)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label63)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label64)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label65)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label66)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label67)
        Me.SubmitPlayer_HateGroupBox.Controls.Add(Me.Label68)
        Me.SubmitPlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitPlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.SubmitPlayer_HateGroupBox.Name = "SubmitPlayer_HateGroupBox"
        Me.SubmitPlayer_HateGroupBox.Size = New System.Drawing.Size(878, 219)
        Me.SubmitPlayer_HateGroupBox.TabIndex = 22
        Me.SubmitPlayer_HateGroupBox.TabStop = False
        Me.SubmitPlayer_HateGroupBox.Text = "Faction Hate"
        '
        'SubmitPlayer_AlienPlayerHate
        '
        Me.SubmitPlayer_AlienPlayerHate.Enabled = False
        Me.SubmitPlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.SubmitPlayer_AlienPlayerHate.Name = "SubmitPlayer_AlienPlayerHate"
        Me.SubmitPlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_AlienPlayerHate.TabIndex = 17
        '
        'SubmitPlayer_CooperatePlayerHate
        '
        Me.SubmitPlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.SubmitPlayer_CooperatePlayerHate.Name = "SubmitPlayer_CooperatePlayerHate"
        Me.SubmitPlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_CooperatePlayerHate.TabIndex = 16
        '
        'SubmitPlayer_EscapePlayerHate
        '
        Me.SubmitPlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.SubmitPlayer_EscapePlayerHate.Name = "SubmitPlayer_EscapePlayerHate"
        Me.SubmitPlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_EscapePlayerHate.TabIndex = 15
        '
        'SubmitPlayer_ExploitPlayerHate
        '
        Me.SubmitPlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.SubmitPlayer_ExploitPlayerHate.Name = "SubmitPlayer_ExploitPlayerHate"
        Me.SubmitPlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_ExploitPlayerHate.TabIndex = 14
        '
        'SubmitPlayer_DestroyPlayerHate
        '
        Me.SubmitPlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.SubmitPlayer_DestroyPlayerHate.Name = "SubmitPlayer_DestroyPlayerHate"
        Me.SubmitPlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.SubmitPlayer_DestroyPlayerHate.TabIndex = 13
        '
        'SubmitPlayer_AppeasePlayerHate
        '
        Me.SubmitPlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.SubmitPlayer_AppeasePlayerHate.Name = "SubmitPlayer_AppeasePlayerHate"
        Me.SubmitPlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.SubmitPlayer_AppeasePlayerHate.TabIndex = 12
        '
        'SubmitPlayer_SubmitPlayerHate
        '
        Me.SubmitPlayer_SubmitPlayerHate.Enabled = False
        Me.SubmitPlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.SubmitPlayer_SubmitPlayerHate.Name = "SubmitPlayer_SubmitPlayerHate"
        Me.SubmitPlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.SubmitPlayer_SubmitPlayerHate.TabIndex = 11
        '
        'SubmitPlayer_ResistPlayerHate
        '
        Me.SubmitPlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.SubmitPlayer_ResistPlayerHate.Name = "SubmitPlayer_ResistPlayerHate"
        Me.SubmitPlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.SubmitPlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(42, 172)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(115, 20)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "Humanity First:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(529, 172)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(52, 20)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "Aliens"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(529, 127)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(106, 20)
        Me.Label63.TabIndex = 5
        Me.Label63.Text = "The Academy"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(529, 80)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(115, 20)
        Me.Label64.TabIndex = 4
        Me.Label64.Text = "Project Exodus"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(529, 36)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(102, 20)
        Me.Label65.TabIndex = 3
        Me.Label65.Text = "The Initiative:"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(42, 127)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(97, 20)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Protectorate"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
    End Sub

End Class
