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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(42, 80)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(72, 20)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Servants"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(42, 36)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(93, 20)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "Resistance:"
        '
        'SubmitPlayer_ResGroupBox
        '
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Antimatter)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label164)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Exotics)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Fissiles)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_NobleMetals)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_BaseMetals)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Volatiles)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Water)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Boost)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Operations)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Influence)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.SubmitPlayer_Money)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label71)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label72)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label73)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label74)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label75)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label76)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label77)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label78)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label79)
        Me.SubmitPlayer_ResGroupBox.Controls.Add(Me.Label80)
        Me.SubmitPlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitPlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.SubmitPlayer_ResGroupBox.Name = "SubmitPlayer_ResGroupBox"
        Me.SubmitPlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.SubmitPlayer_ResGroupBox.TabIndex = 21
        Me.SubmitPlayer_ResGroupBox.TabStop = False
        Me.SubmitPlayer_ResGroupBox.Text = "Resources:"
        '
        'SubmitPlayer_Antimatter
        '
        Me.SubmitPlayer_Antimatter.Location = New System.Drawing.Point(224, 209)
        Me.SubmitPlayer_Antimatter.Name = "SubmitPlayer_Antimatter"
        Me.SubmitPlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Antimatter.TabIndex = 25
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(42, 218)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(87, 20)
        Me.Label164.TabIndex = 24
        Me.Label164.Text = "Antimatter:"
        '
        'SubmitPlayer_Exotics
        '
        Me.SubmitPlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.SubmitPlayer_Exotics.Name = "SubmitPlayer_Exotics"
        Me.SubmitPlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Exotics.TabIndex = 19
        '
        'SubmitPlayer_Fissiles
        '
        Me.SubmitPlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.SubmitPlayer_Fissiles.Name = "SubmitPlayer_Fissiles"
        Me.SubmitPlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Fissiles.TabIndex = 18
        '
        'SubmitPlayer_NobleMetals
        '
        Me.SubmitPlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.SubmitPlayer_NobleMetals.Name = "SubmitPlayer_NobleMetals"
        Me.SubmitPlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_NobleMetals.TabIndex = 17
        '
        'SubmitPlayer_BaseMetals
        '
        Me.SubmitPlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.SubmitPlayer_BaseMetals.Name = "SubmitPlayer_BaseMetals"
        Me.SubmitPlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_BaseMetals.TabIndex = 16
        '
        'SubmitPlayer_Volatiles
        '
        Me.SubmitPlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.SubmitPlayer_Volatiles.Name = "SubmitPlayer_Volatiles"
        Me.SubmitPlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Volatiles.TabIndex = 15
        '
        'SubmitPlayer_Water
        '
        Me.SubmitPlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.SubmitPlayer_Water.Name = "SubmitPlayer_Water"
        Me.SubmitPlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Water.TabIndex = 14
        '
        'SubmitPlayer_Boost
        '
        Me.SubmitPlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.SubmitPlayer_Boost.Name = "SubmitPlayer_Boost"
        Me.SubmitPlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Boost.TabIndex = 13
        '
        'SubmitPlayer_Operations
        '
        Me.SubmitPlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.SubmitPlayer_Operations.Name = "SubmitPlayer_Operations"
        Me.SubmitPlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Operations.TabIndex = 12
        '
        'SubmitPlayer_Influence
        '
        Me.SubmitPlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.SubmitPlayer_Influence.Name = "SubmitPlayer_Influence"
        Me.SubmitPlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Influence.TabIndex = 11
        '
        'SubmitPlayer_Money
        '
        Me.SubmitPlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.SubmitPlayer_Money.Name = "SubmitPlayer_Money"
        Me.SubmitPlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.SubmitPlayer_Money.TabIndex = 10
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(42, 169)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(55, 20)
        Me.Label71.TabIndex = 9
        Me.Label71.Text = "Boost:"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(529, 259)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 20)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "Exotics:"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(529, 218)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(65, 20)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "Fissiles:"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(529, 172)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(105, 20)
        Me.Label74.TabIndex = 6
        Me.Label74.Text = "Noble Metals:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(529, 127)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(101, 20)
        Me.Label75.TabIndex = 5
        Me.Label75.Text = "Base Metals:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(529, 80)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(73, 20)
        Me.Label76.TabIndex = 4
        Me.Label76.Text = "Volatiles:"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(529, 36)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(56, 20)
        Me.Label77.TabIndex = 3
        Me.Label77.Text = "Water:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(42, 127)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(91, 20)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "Operations:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(42, 80)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(79, 20)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Influence:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(42, 36)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(60, 20)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Money:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.AppeasePlayer_HateGroupBox)
        Me.TabPage2.Controls.Add(Me.AppeasePlayer_ResGroupBox)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "The Protectorate"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button27)
        Me.GroupBox13.Controls.Add(Me.Button28)
        Me.GroupBox13.Controls.Add(Me.Button29)
        Me.GroupBox13.Controls.Add(Me.Button30)
        Me.GroupBox13.Controls.Add(Me.Button31)
        Me.GroupBox13.Controls.Add(Me.Label173)
        Me.GroupBox13.Controls.Add(Me.Button32)
        Me.GroupBox13.Controls.Add(Me.Label174)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox13.TabIndex = 27
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Other Faction Options"
        '
        'Button27
        '
        Me.Button27.Enabled = False
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(270, 121)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(135, 23)
        Me.Button27.TabIndex = 7
        Me.Button27.Text = "Globe Deployment"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Enabled = False
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(270, 92)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(135, 23)
        Me.Button28.TabIndex = 6
        Me.Button28.Text = "Globe Editor"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Enabled = False
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(141, 121)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(123, 23)
        Me.Button29.TabIndex = 5
        Me.Button29.Text = "Hab Deployment"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Enabled = False
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(141, 92)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(123, 23)
        Me.Button30.TabIndex = 4
        Me.Button30.Text = "Hab Editor"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Enabled = False
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(12, 121)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(123, 23)
        Me.Button31.TabIndex = 3
        Me.Button31.Text = "Ship Deployment"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(101, 55)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(206, 24)
        Me.Label173.TabIndex = 2
        Me.Label173.Text = "Coming in Version .3"
        '
        'Button32
        '
        Me.Button32.Enabled = False
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(12, 92)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(123, 23)
        Me.Button32.TabIndex = 1
        Me.Button32.Text = "Ship Editor"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(529, 150)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(206, 24)
        Me.Label174.TabIndex = 0
        Me.Label174.Text = "Coming in Version .2"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label175)
        Me.GroupBox14.Controls.Add(Me.Label176)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox14.TabIndex = 26
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Councilor Editor"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(101, 169)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(206, 24)
        Me.Label175.TabIndex = 1
        Me.Label175.Text = "Coming in Version .2"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(529, 150)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(206, 24)
        Me.Label176.TabIndex = 0
        Me.Label176.Text = "Coming in Version .2"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label177)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox15.TabIndex = 25
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Technology Unlocked"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(529, 150)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(206, 24)
        Me.Label177.TabIndex = 0
        Me.Label177.Text = "Coming in Version .2"
        '
        'AppeasePlayer_HateGroupBox
        '
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_AlienPlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_CooperatePlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_EscapePlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_ExploitPlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_DestroyPlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_AppeasePlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_SubmitPlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.AppeasePlayer_ResistPlayerHate)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label81)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label82)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label83)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label84)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label85)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label86)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label87)
        Me.AppeasePlayer_HateGroupBox.Controls.Add(Me.Label88)
        Me.AppeasePlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppeasePlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.AppeasePlayer_HateGroupBox.Name = "AppeasePlayer_HateGroupBox"
        Me.AppeasePlayer_HateGroupBox.Size = New System.Drawing.Size(879, 219)
        Me.AppeasePlayer_HateGroupBox.TabIndex = 24
        Me.AppeasePlayer_HateGroupBox.TabStop = False
        Me.AppeasePlayer_HateGroupBox.Text = "Faction Hate"
        '
        'AppeasePlayer_AlienPlayerHate
        '
        Me.AppeasePlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.AppeasePlayer_AlienPlayerHate.Name = "AppeasePlayer_AlienPlayerHate"
        Me.AppeasePlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_AlienPlayerHate.TabIndex = 17
        '
        'AppeasePlayer_CooperatePlayerHate
        '
        Me.AppeasePlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.AppeasePlayer_CooperatePlayerHate.Name = "AppeasePlayer_CooperatePlayerHate"
        Me.AppeasePlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_CooperatePlayerHate.TabIndex = 16
        '
        'AppeasePlayer_EscapePlayerHate
        '
        Me.AppeasePlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.AppeasePlayer_EscapePlayerHate.Name = "AppeasePlayer_EscapePlayerHate"
        Me.AppeasePlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_EscapePlayerHate.TabIndex = 15
        '
        'AppeasePlayer_ExploitPlayerHate
        '
        Me.AppeasePlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.AppeasePlayer_ExploitPlayerHate.Name = "AppeasePlayer_ExploitPlayerHate"
        Me.AppeasePlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_ExploitPlayerHate.TabIndex = 14
        '
        'AppeasePlayer_DestroyPlayerHate
        '
        Me.AppeasePlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.AppeasePlayer_DestroyPlayerHate.Name = "AppeasePlayer_DestroyPlayerHate"
        Me.AppeasePlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AppeasePlayer_DestroyPlayerHate.TabIndex = 13
        '
        'AppeasePlayer_AppeasePlayerHate
        '
        Me.AppeasePlayer_AppeasePlayerHate.Enabled = False
        Me.AppeasePlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.AppeasePlayer_AppeasePlayerHate.Name = "AppeasePlayer_AppeasePlayerHate"
        Me.AppeasePlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AppeasePlayer_AppeasePlayerHate.TabIndex = 12
        '
        'AppeasePlayer_SubmitPlayerHate
        '
        Me.AppeasePlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.AppeasePlayer_SubmitPlayerHate.Name = "AppeasePlayer_SubmitPlayerHate"
        Me.AppeasePlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AppeasePlayer_SubmitPlayerHate.TabIndex = 11
        '
        'AppeasePlayer_ResistPlayerHate
        '
        Me.AppeasePlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.AppeasePlayer_ResistPlayerHate.Name = "AppeasePlayer_ResistPlayerHate"
        Me.AppeasePlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AppeasePlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(42, 172)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(115, 20)
        Me.Label81.TabIndex = 9
        Me.Label81.Text = "Humanity First:"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(529, 172)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(52, 20)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "Aliens"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(529, 127)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(106, 20)
        Me.Label83.TabIndex = 5
        Me.Label83.Text = "The Academy"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(529, 80)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(115, 20)
        Me.Label84.TabIndex = 4
        Me.Label84.Text = "Project Exodus"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(529, 36)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(102, 20)
        Me.Label85.TabIndex = 3
        Me.Label85.Text = "The Initiative:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(42, 127)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(97, 20)
        Me.Label86.TabIndex = 2
        Me.Label86.Text = "Protectorate"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(42, 80)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(72, 20)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "Servants"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(42, 36)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(93, 20)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "Resistance:"
        '
        'AppeasePlayer_ResGroupBox
        '
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Antimatter)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label165)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Exotics)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Fissiles)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_NobleMetals)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_BaseMetals)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Volatiles)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Water)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Boost)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Operations)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Influence)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.AppeasePlayer_Money)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label91)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label92)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label93)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label94)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label95)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label96)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label97)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label98)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label99)
        Me.AppeasePlayer_ResGroupBox.Controls.Add(Me.Label100)
        Me.AppeasePlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppeasePlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.AppeasePlayer_ResGroupBox.Name = "AppeasePlayer_ResGroupBox"
        Me.AppeasePlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.AppeasePlayer_ResGroupBox.TabIndex = 23
        Me.AppeasePlayer_ResGroupBox.TabStop = False
        Me.AppeasePlayer_ResGroupBox.Text = "Resources:"
        '
        'AppeasePlayer_Antimatter
        '
        Me.AppeasePlayer_Antimatter.Location = New System.Drawing.Point(224, 209)
        Me.AppeasePlayer_Antimatter.Name = "AppeasePlayer_Antimatter"
        Me.AppeasePlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Antimatter.TabIndex = 25
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(42, 218)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(87, 20)
        Me.Label165.TabIndex = 24
        Me.Label165.Text = "Antimatter:"
        '
        'AppeasePlayer_Exotics
        '
        Me.AppeasePlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.AppeasePlayer_Exotics.Name = "AppeasePlayer_Exotics"
        Me.AppeasePlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Exotics.TabIndex = 19
        '
        'AppeasePlayer_Fissiles
        '
        Me.AppeasePlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.AppeasePlayer_Fissiles.Name = "AppeasePlayer_Fissiles"
        Me.AppeasePlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Fissiles.TabIndex = 18
        '
        'AppeasePlayer_NobleMetals
        '
        Me.AppeasePlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.AppeasePlayer_NobleMetals.Name = "AppeasePlayer_NobleMetals"
        Me.AppeasePlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_NobleMetals.TabIndex = 17
        '
        'AppeasePlayer_BaseMetals
        '
        Me.AppeasePlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.AppeasePlayer_BaseMetals.Name = "AppeasePlayer_BaseMetals"
        Me.AppeasePlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_BaseMetals.TabIndex = 16
        '
        'AppeasePlayer_Volatiles
        '
        Me.AppeasePlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.AppeasePlayer_Volatiles.Name = "AppeasePlayer_Volatiles"
        Me.AppeasePlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Volatiles.TabIndex = 15
        '
        'AppeasePlayer_Water
        '
        Me.AppeasePlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.AppeasePlayer_Water.Name = "AppeasePlayer_Water"
        Me.AppeasePlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Water.TabIndex = 14
        '
        'AppeasePlayer_Boost
        '
        Me.AppeasePlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.AppeasePlayer_Boost.Name = "AppeasePlayer_Boost"
        Me.AppeasePlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Boost.TabIndex = 13
        '
        'AppeasePlayer_Operations
        '
        Me.AppeasePlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.AppeasePlayer_Operations.Name = "AppeasePlayer_Operations"
        Me.AppeasePlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Operations.TabIndex = 12
        '
        'AppeasePlayer_Influence
        '
        Me.AppeasePlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.AppeasePlayer_Influence.Name = "AppeasePlayer_Influence"
        Me.AppeasePlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Influence.TabIndex = 11
        '
        'AppeasePlayer_Money
        '
        Me.AppeasePlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.AppeasePlayer_Money.Name = "AppeasePlayer_Money"
        Me.AppeasePlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.AppeasePlayer_Money.TabIndex = 10
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(42, 169)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(55, 20)
        Me.Label91.TabIndex = 9
        Me.Label91.Text = "Boost:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(529, 259)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 20)
        Me.Label92.TabIndex = 8
        Me.Label92.Text = "Exotics:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(529, 218)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(65, 20)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "Fissiles:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(529, 172)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(105, 20)
        Me.Label94.TabIndex = 6
        Me.Label94.Text = "Noble Metals:"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(529, 127)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(101, 20)
        Me.Label95.TabIndex = 5
        Me.Label95.Text = "Base Metals:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(529, 80)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(73, 20)
        Me.Label96.TabIndex = 4
        Me.Label96.Text = "Volatiles:"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(529, 36)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(56, 20)
        Me.Label97.TabIndex = 3
        Me.Label97.Text = "Water:"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(42, 127)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(91, 20)
        Me.Label98.TabIndex = 2
        Me.Label98.Text = "Operations:"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(42, 80)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(79, 20)
        Me.Label99.TabIndex = 1
        Me.Label99.Text = "Influence:"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(42, 36)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(60, 20)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "Money:"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox16)
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Controls.Add(Me.CooperatePlayer_HateGroupBox)
        Me.TabPage7.Controls.Add(Me.CooperatePlayer_ResGroupBox)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "The Academy"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Button33)
        Me.GroupBox16.Controls.Add(Me.Button34)
        Me.GroupBox16.Controls.Add(Me.Button35)
        Me.GroupBox16.Controls.Add(Me.Button36)
        Me.GroupBox16.Controls.Add(Me.Button37)
        Me.GroupBox16.Controls.Add(Me.Label178)
        Me.GroupBox16.Controls.Add(Me.Button38)
        Me.GroupBox16.Controls.Add(Me.Label179)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox16.TabIndex = 27
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Other Faction Options"
        '
        'Button33
        '
        Me.Button33.Enabled = False
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(270, 121)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(135, 23)
        Me.Button33.TabIndex = 7
        Me.Button33.Text = "Globe Deployment"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Enabled = False
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(270, 92)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(135, 23)
        Me.Button34.TabIndex = 6
        Me.Button34.Text = "Globe Editor"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Enabled = False
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(141, 121)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(123, 23)
        Me.Button35.TabIndex = 5
        Me.Button35.Text = "Hab Deployment"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Enabled = False
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(141, 92)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(123, 23)
        Me.Button36.TabIndex = 4
        Me.Button36.Text = "Hab Editor"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Enabled = False
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(12, 121)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(123, 23)
        Me.Button37.TabIndex = 3
        Me.Button37.Text = "Ship Deployment"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(101, 55)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(206, 24)
        Me.Label178.TabIndex = 2
        Me.Label178.Text = "Coming in Version .3"
        '
        'Button38
        '
        Me.Button38.Enabled = False
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(12, 92)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(123, 23)
        Me.Button38.TabIndex = 1
        Me.Button38.Text = "Ship Editor"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(529, 150)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(206, 24)
        Me.Label179.TabIndex = 0
        Me.Label179.Text = "Coming in Version .2"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label180)
        Me.GroupBox17.Controls.Add(Me.Label181)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox17.TabIndex = 26
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Councilor Editor"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(101, 169)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(206, 24)
        Me.Label180.TabIndex = 1
        Me.Label180.Text = "Coming in Version .2"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(529, 150)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(206, 24)
        Me.Label181.TabIndex = 0
        Me.Label181.Text = "Coming in Version .2"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label182)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox18.TabIndex = 25
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Technology Unlocked"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(529, 150)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(206, 24)
        Me.Label182.TabIndex = 0
        Me.Label182.Text = "Coming in Version .2"
        '
        'CooperatePlayer_HateGroupBox
        '
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_AlienPlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_CooperatePlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_EscapePlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_ExploitPlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_DestroyPlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_AppeasePlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_SubmitPlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.CooperatePlayer_ResistPlayerHate)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label101)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label102)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label103)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label104)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label105)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label106)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label107)
        Me.CooperatePlayer_HateGroupBox.Controls.Add(Me.Label108)
        Me.CooperatePlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CooperatePlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.CooperatePlayer_HateGroupBox.Name = "CooperatePlayer_HateGroupBox"
        Me.CooperatePlayer_HateGroupBox.Size = New System.Drawing.Size(879, 219)
        Me.CooperatePlayer_HateGroupBox.TabIndex = 26
        Me.CooperatePlayer_HateGroupBox.TabStop = False
        Me.CooperatePlayer_HateGroupBox.Text = "Faction Hate"
        '
        'CooperatePlayer_AlienPlayerHate
        '
        Me.CooperatePlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.CooperatePlayer_AlienPlayerHate.Name = "CooperatePlayer_AlienPlayerHate"
        Me.CooperatePlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_AlienPlayerHate.TabIndex = 17
        '
        'CooperatePlayer_CooperatePlayerHate
        '
        Me.CooperatePlayer_CooperatePlayerHate.Enabled = False
        Me.CooperatePlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.CooperatePlayer_CooperatePlayerHate.Name = "CooperatePlayer_CooperatePlayerHate"
        Me.CooperatePlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_CooperatePlayerHate.TabIndex = 16
        '
        'CooperatePlayer_EscapePlayerHate
        '
        Me.CooperatePlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.CooperatePlayer_EscapePlayerHate.Name = "CooperatePlayer_EscapePlayerHate"
        Me.CooperatePlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_EscapePlayerHate.TabIndex = 15
        '
        'CooperatePlayer_ExploitPlayerHate
        '
        Me.CooperatePlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.CooperatePlayer_ExploitPlayerHate.Name = "CooperatePlayer_ExploitPlayerHate"
        Me.CooperatePlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_ExploitPlayerHate.TabIndex = 14
        '
        'CooperatePlayer_DestroyPlayerHate
        '
        Me.CooperatePlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.CooperatePlayer_DestroyPlayerHate.Name = "CooperatePlayer_DestroyPlayerHate"
        Me.CooperatePlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.CooperatePlayer_DestroyPlayerHate.TabIndex = 13
        '
        'CooperatePlayer_AppeasePlayerHate
        '
        Me.CooperatePlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.CooperatePlayer_AppeasePlayerHate.Name = "CooperatePlayer_AppeasePlayerHate"
        Me.CooperatePlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.CooperatePlayer_AppeasePlayerHate.TabIndex = 12
        '
        'CooperatePlayer_SubmitPlayerHate
        '
        Me.CooperatePlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.CooperatePlayer_SubmitPlayerHate.Name = "CooperatePlayer_SubmitPlayerHate"
        Me.CooperatePlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.CooperatePlayer_SubmitPlayerHate.TabIndex = 11
        '
        'CooperatePlayer_ResistPlayerHate
        '
        Me.CooperatePlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.CooperatePlayer_ResistPlayerHate.Name = "CooperatePlayer_ResistPlayerHate"
        Me.CooperatePlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.CooperatePlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(42, 172)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(115, 20)
        Me.Label101.TabIndex = 9
        Me.Label101.Text = "Humanity First:"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(529, 172)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(52, 20)
        Me.Label102.TabIndex = 6
        Me.Label102.Text = "Aliens"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(529, 127)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(106, 20)
        Me.Label103.TabIndex = 5
        Me.Label103.Text = "The Academy"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(529, 80)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(115, 20)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "Project Exodus"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(529, 36)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(102, 20)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "The Initiative:"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(42, 127)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(97, 20)
        Me.Label106.TabIndex = 2
        Me.Label106.Text = "Protectorate"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(42, 80)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(72, 20)
        Me.Label107.TabIndex = 1
        Me.Label107.Text = "Servants"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(42, 36)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(93, 20)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Resistance:"
        '
        'CooperatePlayer_ResGroupBox
        '
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Antimatter)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label166)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Exotics)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Fissiles)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_NobleMetals)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_BaseMetals)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Volatiles)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Water)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Boost)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Operations)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Influence)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.CooperatePlayer_Money)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label111)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label112)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label113)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label114)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label115)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label116)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label117)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label118)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label119)
        Me.CooperatePlayer_ResGroupBox.Controls.Add(Me.Label120)
        Me.CooperatePlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CooperatePlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.CooperatePlayer_ResGroupBox.Name = "CooperatePlayer_ResGroupBox"
        Me.CooperatePlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.CooperatePlayer_ResGroupBox.TabIndex = 25
        Me.CooperatePlayer_ResGroupBox.TabStop = False
        Me.CooperatePlayer_ResGroupBox.Text = "Resources:"
        '
        'CooperatePlayer_Antimatter
        '
        Me.CooperatePlayer_Antimatter.Location = New System.Drawing.Point(224, 209)
        Me.CooperatePlayer_Antimatter.Name = "CooperatePlayer_Antimatter"
        Me.CooperatePlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Antimatter.TabIndex = 25
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(42, 218)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(87, 20)
        Me.Label166.TabIndex = 24
        Me.Label166.Text = "Antimatter:"
        '
        'CooperatePlayer_Exotics
        '
        Me.CooperatePlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.CooperatePlayer_Exotics.Name = "CooperatePlayer_Exotics"
        Me.CooperatePlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Exotics.TabIndex = 19
        '
        'CooperatePlayer_Fissiles
        '
        Me.CooperatePlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.CooperatePlayer_Fissiles.Name = "CooperatePlayer_Fissiles"
        Me.CooperatePlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Fissiles.TabIndex = 18
        '
        'CooperatePlayer_NobleMetals
        '
        Me.CooperatePlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.CooperatePlayer_NobleMetals.Name = "CooperatePlayer_NobleMetals"
        Me.CooperatePlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_NobleMetals.TabIndex = 17
        '
        'CooperatePlayer_BaseMetals
        '
        Me.CooperatePlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.CooperatePlayer_BaseMetals.Name = "CooperatePlayer_BaseMetals"
        Me.CooperatePlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_BaseMetals.TabIndex = 16
        '
        'CooperatePlayer_Volatiles
        '
        Me.CooperatePlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.CooperatePlayer_Volatiles.Name = "CooperatePlayer_Volatiles"
        Me.CooperatePlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Volatiles.TabIndex = 15
        '
        'CooperatePlayer_Water
        '
        Me.CooperatePlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.CooperatePlayer_Water.Name = "CooperatePlayer_Water"
        Me.CooperatePlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Water.TabIndex = 14
        '
        'CooperatePlayer_Boost
        '
        Me.CooperatePlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.CooperatePlayer_Boost.Name = "CooperatePlayer_Boost"
        Me.CooperatePlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Boost.TabIndex = 13
        '
        'CooperatePlayer_Operations
        '
        Me.CooperatePlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.CooperatePlayer_Operations.Name = "CooperatePlayer_Operations"
        Me.CooperatePlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Operations.TabIndex = 12
        '
        'CooperatePlayer_Influence
        '
        Me.CooperatePlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.CooperatePlayer_Influence.Name = "CooperatePlayer_Influence"
        Me.CooperatePlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Influence.TabIndex = 11
        '
        'CooperatePlayer_Money
        '
        Me.CooperatePlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.CooperatePlayer_Money.Name = "CooperatePlayer_Money"
        Me.CooperatePlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.CooperatePlayer_Money.TabIndex = 10
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(42, 169)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(55, 20)
        Me.Label111.TabIndex = 9
        Me.Label111.Text = "Boost:"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(529, 259)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(64, 20)
        Me.Label112.TabIndex = 8
        Me.Label112.Text = "Exotics:"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(529, 218)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(65, 20)
        Me.Label113.TabIndex = 7
        Me.Label113.Text = "Fissiles:"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(529, 172)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(105, 20)
        Me.Label114.TabIndex = 6
        Me.Label114.Text = "Noble Metals:"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(529, 127)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(101, 20)
        Me.Label115.TabIndex = 5
        Me.Label115.Text = "Base Metals:"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(529, 80)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(73, 20)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "Volatiles:"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(529, 36)
        Me.Label117.Name = "Label117"
    End Sub

End Class
