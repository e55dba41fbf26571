Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label117.Size = New System.Drawing.Size(56, 20)
        Me.Label117.TabIndex = 3
        Me.Label117.Text = "Water:"
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(42, 127)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(91, 20)
        Me.Label118.TabIndex = 2
        Me.Label118.Text = "Operations:"
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(42, 80)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(79, 20)
        Me.Label119.TabIndex = 1
        Me.Label119.Text = "Influence:"
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(42, 36)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(60, 20)
        Me.Label120.TabIndex = 0
        Me.Label120.Text = "Money:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GroupBox19)
        Me.TabPage6.Controls.Add(Me.GroupBox20)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Controls.Add(Me.EscapePlayer_HateGroupBox)
        Me.TabPage6.Controls.Add(Me.EscapePlayer_ResGroupBox)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Project Exodus"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button39)
        Me.GroupBox19.Controls.Add(Me.Button40)
        Me.GroupBox19.Controls.Add(Me.Button41)
        Me.GroupBox19.Controls.Add(Me.Button42)
        Me.GroupBox19.Controls.Add(Me.Button43)
        Me.GroupBox19.Controls.Add(Me.Label183)
        Me.GroupBox19.Controls.Add(Me.Button44)
        Me.GroupBox19.Controls.Add(Me.Label184)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox19.TabIndex = 31
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Other Faction Options"
        '
        'Button39
        '
        Me.Button39.Enabled = False
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(270, 121)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(135, 23)
        Me.Button39.TabIndex = 7
        Me.Button39.Text = "Globe Deployment"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Enabled = False
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(270, 92)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(135, 23)
        Me.Button40.TabIndex = 6
        Me.Button40.Text = "Globe Editor"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Enabled = False
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(141, 121)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(123, 23)
        Me.Button41.TabIndex = 5
        Me.Button41.Text = "Hab Deployment"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Enabled = False
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(141, 92)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(123, 23)
        Me.Button42.TabIndex = 4
        Me.Button42.Text = "Hab Editor"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Enabled = False
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(12, 121)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(123, 23)
        Me.Button43.TabIndex = 3
        Me.Button43.Text = "Ship Deployment"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(101, 55)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(206, 24)
        Me.Label183.TabIndex = 2
        Me.Label183.Text = "Coming in Version .3"
        '
        'Button44
        '
        Me.Button44.Enabled = False
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(12, 92)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(123, 23)
        Me.Button44.TabIndex = 1
        Me.Button44.Text = "Ship Editor"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(529, 150)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(206, 24)
        Me.Label184.TabIndex = 0
        Me.Label184.Text = "Coming in Version .2"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label185)
        Me.GroupBox20.Controls.Add(Me.Label186)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox20.TabIndex = 30
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Councilor Editor"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(101, 169)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(206, 24)
        Me.Label185.TabIndex = 1
        Me.Label185.Text = "Coming in Version .2"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(529, 150)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(206, 24)
        Me.Label186.TabIndex = 0
        Me.Label186.Text = "Coming in Version .2"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label187)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox21.TabIndex = 29
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Technology Unlocked"
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(529, 150)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(206, 24)
        Me.Label187.TabIndex = 0
        Me.Label187.Text = "Coming in Version .2"
        '
        'EscapePlayer_HateGroupBox
        '
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_AlienPlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_CooperatePlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_EscapePlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_ExploitPlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_DestroyPlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_AppeasePlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_SubmitPlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.EscapePlayer_ResistPlayerHate)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label121)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label122)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label123)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label124)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label125)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label126)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label127)
        Me.EscapePlayer_HateGroupBox.Controls.Add(Me.Label128)
        Me.EscapePlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscapePlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.EscapePlayer_HateGroupBox.Name = "EscapePlayer_HateGroupBox"
        Me.EscapePlayer_HateGroupBox.Size = New System.Drawing.Size(880, 219)
        Me.EscapePlayer_HateGroupBox.TabIndex = 28
        Me.EscapePlayer_HateGroupBox.TabStop = False
        Me.EscapePlayer_HateGroupBox.Text = "Faction Hate"
        '
        'EscapePlayer_AlienPlayerHate
        '
        Me.EscapePlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.EscapePlayer_AlienPlayerHate.Name = "EscapePlayer_AlienPlayerHate"
        Me.EscapePlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_AlienPlayerHate.TabIndex = 17
        '
        'EscapePlayer_CooperatePlayerHate
        '
        Me.EscapePlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.EscapePlayer_CooperatePlayerHate.Name = "EscapePlayer_CooperatePlayerHate"
        Me.EscapePlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_CooperatePlayerHate.TabIndex = 16
        '
        'EscapePlayer_EscapePlayerHate
        '
        Me.EscapePlayer_EscapePlayerHate.Enabled = False
        Me.EscapePlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.EscapePlayer_EscapePlayerHate.Name = "EscapePlayer_EscapePlayerHate"
        Me.EscapePlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_EscapePlayerHate.TabIndex = 15
        '
        'EscapePlayer_ExploitPlayerHate
        '
        Me.EscapePlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.EscapePlayer_ExploitPlayerHate.Name = "EscapePlayer_ExploitPlayerHate"
        Me.EscapePlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_ExploitPlayerHate.TabIndex = 14
        '
        'EscapePlayer_DestroyPlayerHate
        '
        Me.EscapePlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.EscapePlayer_DestroyPlayerHate.Name = "EscapePlayer_DestroyPlayerHate"
        Me.EscapePlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.EscapePlayer_DestroyPlayerHate.TabIndex = 13
        '
        'EscapePlayer_AppeasePlayerHate
        '
        Me.EscapePlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.EscapePlayer_AppeasePlayerHate.Name = "EscapePlayer_AppeasePlayerHate"
        Me.EscapePlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.EscapePlayer_AppeasePlayerHate.TabIndex = 12
        '
        'EscapePlayer_SubmitPlayerHate
        '
        Me.EscapePlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.EscapePlayer_SubmitPlayerHate.Name = "EscapePlayer_SubmitPlayerHate"
        Me.EscapePlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.EscapePlayer_SubmitPlayerHate.TabIndex = 11
        '
        'EscapePlayer_ResistPlayerHate
        '
        Me.EscapePlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.EscapePlayer_ResistPlayerHate.Name = "EscapePlayer_ResistPlayerHate"
        Me.EscapePlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.EscapePlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(42, 172)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(115, 20)
        Me.Label121.TabIndex = 9
        Me.Label121.Text = "Humanity First:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(529, 172)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(52, 20)
        Me.Label122.TabIndex = 6
        Me.Label122.Text = "Aliens"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(529, 127)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(106, 20)
        Me.Label123.TabIndex = 5
        Me.Label123.Text = "The Academy"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(529, 80)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(115, 20)
        Me.Label124.TabIndex = 4
        Me.Label124.Text = "Project Exodus"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(529, 36)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(102, 20)
        Me.Label125.TabIndex = 3
        Me.Label125.Text = "The Initiative:"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(42, 127)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(97, 20)
        Me.Label126.TabIndex = 2
        Me.Label126.Text = "Protectorate"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(42, 80)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(72, 20)
        Me.Label127.TabIndex = 1
        Me.Label127.Text = "Servants"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.Location = New System.Drawing.Point(42, 36)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(93, 20)
        Me.Label128.TabIndex = 0
        Me.Label128.Text = "Resistance:"
        '
        'EscapePlayer_ResGroupBox
        '
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Antimatter)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label167)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Exotics)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Fissiles)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_NobleMetals)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_BaseMetals)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Volatiles)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Water)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Boost)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Operations)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Influence)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.EscapePlayer_Money)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label131)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label132)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label133)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label134)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label135)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label136)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label137)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label138)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label139)
        Me.EscapePlayer_ResGroupBox.Controls.Add(Me.Label140)
        Me.EscapePlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EscapePlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.EscapePlayer_ResGroupBox.Name = "EscapePlayer_ResGroupBox"
        Me.EscapePlayer_ResGroupBox.Size = New System.Drawing.Size(880, 305)
        Me.EscapePlayer_ResGroupBox.TabIndex = 27
        Me.EscapePlayer_ResGroupBox.TabStop = False
        Me.EscapePlayer_ResGroupBox.Text = "Resources:"
        '
        'EscapePlayer_Antimatter
        '
        Me.EscapePlayer_Antimatter.Location = New System.Drawing.Point(224, 212)
        Me.EscapePlayer_Antimatter.Name = "EscapePlayer_Antimatter"
        Me.EscapePlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Antimatter.TabIndex = 25
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(42, 218)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(87, 20)
        Me.Label167.TabIndex = 24
        Me.Label167.Text = "Antimatter:"
        '
        'EscapePlayer_Exotics
        '
        Me.EscapePlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.EscapePlayer_Exotics.Name = "EscapePlayer_Exotics"
        Me.EscapePlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Exotics.TabIndex = 19
        '
        'EscapePlayer_Fissiles
        '
        Me.EscapePlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.EscapePlayer_Fissiles.Name = "EscapePlayer_Fissiles"
        Me.EscapePlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Fissiles.TabIndex = 18
        '
        'EscapePlayer_NobleMetals
        '
        Me.EscapePlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.EscapePlayer_NobleMetals.Name = "EscapePlayer_NobleMetals"
        Me.EscapePlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_NobleMetals.TabIndex = 17
        '
        'EscapePlayer_BaseMetals
        '
        Me.EscapePlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.EscapePlayer_BaseMetals.Name = "EscapePlayer_BaseMetals"
        Me.EscapePlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_BaseMetals.TabIndex = 16
        '
        'EscapePlayer_Volatiles
        '
        Me.EscapePlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.EscapePlayer_Volatiles.Name = "EscapePlayer_Volatiles"
        Me.EscapePlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Volatiles.TabIndex = 15
        '
        'EscapePlayer_Water
        '
        Me.EscapePlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.EscapePlayer_Water.Name = "EscapePlayer_Water"
        Me.EscapePlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Water.TabIndex = 14
        '
        'EscapePlayer_Boost
        '
        Me.EscapePlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.EscapePlayer_Boost.Name = "EscapePlayer_Boost"
        Me.EscapePlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Boost.TabIndex = 13
        '
        'EscapePlayer_Operations
        '
        Me.EscapePlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.EscapePlayer_Operations.Name = "EscapePlayer_Operations"
        Me.EscapePlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Operations.TabIndex = 12
        '
        'EscapePlayer_Influence
        '
        Me.EscapePlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.EscapePlayer_Influence.Name = "EscapePlayer_Influence"
        Me.EscapePlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Influence.TabIndex = 11
        '
        'EscapePlayer_Money
        '
        Me.EscapePlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.EscapePlayer_Money.Name = "EscapePlayer_Money"
        Me.EscapePlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.EscapePlayer_Money.TabIndex = 10
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(42, 169)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(55, 20)
        Me.Label131.TabIndex = 9
        Me.Label131.Text = "Boost:"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(529, 259)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(64, 20)
        Me.Label132.TabIndex = 8
        Me.Label132.Text = "Exotics:"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(529, 218)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(65, 20)
        Me.Label133.TabIndex = 7
        Me.Label133.Text = "Fissiles:"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(529, 172)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(105, 20)
        Me.Label134.TabIndex = 6
        Me.Label134.Text = "Noble Metals:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(529, 127)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(101, 20)
        Me.Label135.TabIndex = 5
        Me.Label135.Text = "Base Metals:"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(529, 80)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(73, 20)
        Me.Label136.TabIndex = 4
        Me.Label136.Text = "Volatiles:"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(529, 36)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(56, 20)
        Me.Label137.TabIndex = 3
        Me.Label137.Text = "Water:"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(42, 127)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(91, 20)
        Me.Label138.TabIndex = 2
        Me.Label138.Text = "Operations:"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(42, 80)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(79, 20)
        Me.Label139.TabIndex = 1
        Me.Label139.Text = "Influence:"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(42, 36)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(60, 20)
        Me.Label140.TabIndex = 0
        Me.Label140.Text = "Money:"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Controls.Add(Me.AlienPlayer_HateGroupBox)
        Me.TabPage8.Controls.Add(Me.AlienPlayer_ResGroupBox)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Aliens"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Button45)
        Me.GroupBox22.Controls.Add(Me.Button46)
        Me.GroupBox22.Controls.Add(Me.Button47)
        Me.GroupBox22.Controls.Add(Me.Button48)
        Me.GroupBox22.Controls.Add(Me.Button49)
        Me.GroupBox22.Controls.Add(Me.Label188)
        Me.GroupBox22.Controls.Add(Me.Button50)
        Me.GroupBox22.Controls.Add(Me.Label189)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox22.TabIndex = 33
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Other Faction Options"
        '
        'Button45
        '
        Me.Button45.Enabled = False
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(270, 121)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(135, 23)
        Me.Button45.TabIndex = 7
        Me.Button45.Text = "Globe Deployment"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Enabled = False
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(270, 92)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(135, 23)
        Me.Button46.TabIndex = 6
        Me.Button46.Text = "Globe Editor"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Enabled = False
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(141, 121)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(123, 23)
        Me.Button47.TabIndex = 5
        Me.Button47.Text = "Hab Deployment"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Enabled = False
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(141, 92)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(123, 23)
        Me.Button48.TabIndex = 4
        Me.Button48.Text = "Hab Editor"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Enabled = False
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(12, 121)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(123, 23)
        Me.Button49.TabIndex = 3
        Me.Button49.Text = "Ship Deployment"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(101, 55)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(206, 24)
        Me.Label188.TabIndex = 2
        Me.Label188.Text = "Coming in Version .3"
        '
        'Button50
        '
        Me.Button50.Enabled = False
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(12, 92)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(123, 23)
        Me.Button50.TabIndex = 1
        Me.Button50.Text = "Ship Editor"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(529, 150)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(206, 24)
        Me.Label189.TabIndex = 0
        Me.Label189.Text = "Coming in Version .2"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label190)
        Me.GroupBox23.Controls.Add(Me.Label191)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox23.TabIndex = 32
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Councilor Editor"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(101, 169)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(206, 24)
        Me.Label190.TabIndex = 1
        Me.Label190.Text = "Coming in Version .2"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(529, 150)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(206, 24)
        Me.Label191.TabIndex = 0
        Me.Label191.Text = "Coming in Version .2"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label192)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox24.TabIndex = 31
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Technology Unlocked"
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Location = New System.Drawing.Point(529, 150)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(206, 24)
        Me.Label192.TabIndex = 0
        Me.Label192.Text = "Coming in Version .2"
        '
        'AlienPlayer_HateGroupBox
        '
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_AlienHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_CooperatePlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_EscapePlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_ExploitPlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_DestroyPlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_AppeasePlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_SubmitPlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.AlienPlayer_ResistPlayerHate)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label141)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label142)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label143)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label144)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label145)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label146)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label147)
        Me.AlienPlayer_HateGroupBox.Controls.Add(Me.Label148)
        Me.AlienPlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlienPlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.AlienPlayer_HateGroupBox.Name = "AlienPlayer_HateGroupBox"
        Me.AlienPlayer_HateGroupBox.Size = New System.Drawing.Size(879, 219)
        Me.AlienPlayer_HateGroupBox.TabIndex = 30
        Me.AlienPlayer_HateGroupBox.TabStop = False
        Me.AlienPlayer_HateGroupBox.Text = "Faction Hate"
        '
        'AlienPlayer_AlienHate
        '
        Me.AlienPlayer_AlienHate.Enabled = False
        Me.AlienPlayer_AlienHate.Location = New System.Drawing.Point(660, 166)
        Me.AlienPlayer_AlienHate.Name = "AlienPlayer_AlienHate"
        Me.AlienPlayer_AlienHate.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_AlienHate.TabIndex = 17
        '
        'AlienPlayer_CooperatePlayerHate
        '
        Me.AlienPlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.AlienPlayer_CooperatePlayerHate.Name = "AlienPlayer_CooperatePlayerHate"
        Me.AlienPlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_CooperatePlayerHate.TabIndex = 16
        '
        'AlienPlayer_EscapePlayerHate
        '
        Me.AlienPlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.AlienPlayer_EscapePlayerHate.Name = "AlienPlayer_EscapePlayerHate"
        Me.AlienPlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_EscapePlayerHate.TabIndex = 15
        '
        'AlienPlayer_ExploitPlayerHate
        '
        Me.AlienPlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.AlienPlayer_ExploitPlayerHate.Name = "AlienPlayer_ExploitPlayerHate"
        Me.AlienPlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_ExploitPlayerHate.TabIndex = 14
        '
        'AlienPlayer_DestroyPlayerHate
        '
        Me.AlienPlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.AlienPlayer_DestroyPlayerHate.Name = "AlienPlayer_DestroyPlayerHate"
        Me.AlienPlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AlienPlayer_DestroyPlayerHate.TabIndex = 13
        '
        'AlienPlayer_AppeasePlayerHate
        '
        Me.AlienPlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.AlienPlayer_AppeasePlayerHate.Name = "AlienPlayer_AppeasePlayerHate"
        Me.AlienPlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AlienPlayer_AppeasePlayerHate.TabIndex = 12
        '
        'AlienPlayer_SubmitPlayerHate
        '
        Me.AlienPlayer_SubmitPlayerHate.Enabled = False
        Me.AlienPlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.AlienPlayer_SubmitPlayerHate.Name = "AlienPlayer_SubmitPlayerHate"
        Me.AlienPlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AlienPlayer_SubmitPlayerHate.TabIndex = 11
        '
        'AlienPlayer_ResistPlayerHate
        '
        Me.AlienPlayer_ResistPlayerHate.Location = New System.Drawing.Point(224, 33)
        Me.AlienPlayer_ResistPlayerHate.Name = "AlienPlayer_ResistPlayerHate"
        Me.AlienPlayer_ResistPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.AlienPlayer_ResistPlayerHate.TabIndex = 10
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(42, 172)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(115, 20)
        Me.Label141.TabIndex = 9
        Me.Label141.Text = "Humanity First:"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(529, 172)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(52, 20)
        Me.Label142.TabIndex = 6
        Me.Label142.Text = "Aliens"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(529, 127)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(106, 20)
        Me.Label143.TabIndex = 5
        Me.Label143.Text = "The Academy"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(529, 80)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(115, 20)
        Me.Label144.TabIndex = 4
        Me.Label144.Text = "Project Exodus"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(529, 36)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(102, 20)
        Me.Label145.TabIndex = 3
        Me.Label145.Text = "The Initiative:"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(42, 127)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(97, 20)
        Me.Label146.TabIndex = 2
        Me.Label146.Text = "Protectorate"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(42, 80)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(72, 20)
        Me.Label147.TabIndex = 1
        Me.Label147.Text = "Servants"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(42, 36)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(93, 20)
        Me.Label148.TabIndex = 0
        Me.Label148.Text = "Resistance:"
        '
        'AlienPlayer_ResGroupBox
        '
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Antimatter)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label168)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Exotics)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Fissiles)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_NobleMetals)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_BaseMetals)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Volatiles)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Water)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Boost)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Operations)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Influence)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.AlienPlayer_Money)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label151)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label152)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label153)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label154)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label155)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label156)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label157)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label158)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label159)
        Me.AlienPlayer_ResGroupBox.Controls.Add(Me.Label160)
        Me.AlienPlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AlienPlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.AlienPlayer_ResGroupBox.Name = "AlienPlayer_ResGroupBox"
        Me.AlienPlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.AlienPlayer_ResGroupBox.TabIndex = 29
        Me.AlienPlayer_ResGroupBox.TabStop = False
        Me.AlienPlayer_ResGroupBox.Text = "Resources:"
        '
        'AlienPlayer_Antimatter
        '
        Me.AlienPlayer_Antimatter.Location = New System.Drawing.Point(224, 212)
        Me.AlienPlayer_Antimatter.Name = "AlienPlayer_Antimatter"
        Me.AlienPlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Antimatter.TabIndex = 25
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(42, 218)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(87, 20)
        Me.Label168.TabIndex = 24
        Me.Label168.Text = "Antimatter:"
        '
        'AlienPlayer_Exotics
        '
        Me.AlienPlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.AlienPlayer_Exotics.Name = "AlienPlayer_Exotics"
        Me.AlienPlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Exotics.TabIndex = 19
        '
        'AlienPlayer_Fissiles
        '
        Me.AlienPlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.AlienPlayer_Fissiles.Name = "AlienPlayer_Fissiles"
        Me.AlienPlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Fissiles.TabIndex = 18
        '
        'AlienPlayer_NobleMetals
        '
        Me.AlienPlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.AlienPlayer_NobleMetals.Name = "AlienPlayer_NobleMetals"
        Me.AlienPlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_NobleMetals.TabIndex = 17
        '
        'AlienPlayer_BaseMetals
        '
        Me.AlienPlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.AlienPlayer_BaseMetals.Name = "AlienPlayer_BaseMetals"
        Me.AlienPlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_BaseMetals.TabIndex = 16
        '
        'AlienPlayer_Volatiles
        '
        Me.AlienPlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.AlienPlayer_Volatiles.Name = "AlienPlayer_Volatiles"
        Me.AlienPlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Volatiles.TabIndex = 15
        '
        'AlienPlayer_Water
        '
        Me.AlienPlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.AlienPlayer_Water.Name = "AlienPlayer_Water"
        Me.AlienPlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Water.TabIndex = 14
        '
        'AlienPlayer_Boost
        '
        Me.AlienPlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.AlienPlayer_Boost.Name = "AlienPlayer_Boost"
        Me.AlienPlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Boost.TabIndex = 13
        '
        'AlienPlayer_Operations
        '
        Me.AlienPlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.AlienPlayer_Operations.Name = "AlienPlayer_Operations"
        Me.AlienPlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Operations.TabIndex = 12
        '
        'AlienPlayer_Influence
        '
        Me.AlienPlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.AlienPlayer_Influence.Name = "AlienPlayer_Influence"
        Me.AlienPlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Influence.TabIndex = 11
        '
        'AlienPlayer_Money
        '
        Me.AlienPlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.AlienPlayer_Money.Name = "AlienPlayer_Money"
        Me.AlienPlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.AlienPlayer_Money.TabIndex = 10
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(42, 169)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(55, 20)
        Me.Label151.TabIndex = 9
        Me.Label151.Text = "Boost:"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(529, 259)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(64, 20)
        Me.Label152.TabIndex = 8
        Me.Label152.Text = "Exotics:"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(529, 218)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(65, 20)
        Me.Label153.TabIndex = 7
        Me.Label153.Text = "Fissiles:"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(529, 172)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(105, 20)
        Me.Label154.TabIndex = 6
        Me.Label154.Text = "Noble Metals:"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(529, 127)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(101, 20)
        Me.Label155.TabIndex = 5
        Me.Label155.Text = "Base Metals:"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(529, 80)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(73, 20)
        Me.Label156.TabIndex = 4
        Me.Label156.Text = "Volatiles:"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(529, 36)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(56, 20)
        Me.Label157.TabIndex = 3
        Me.Label157.Text = "Water:"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(42, 127)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(91, 20)
        Me.Label158.TabIndex = 2
        Me.Label158.Text = "Operations:"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(42, 80)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(79, 20)
        Me.Label159.TabIndex = 1
        Me.Label159.Text = "Influence:"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(42, 36)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(60, 20)
        Me.Label160.TabIndex = 0
        Me.Label160.Text = "Money:"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 928)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Return to Main Menu"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(984, 928)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(146, 23)
        Me.Button51.TabIndex = 9
        Me.Button51.Text = "Open Save Directory"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1375, 963)
        Me.Controls.Add(Me.Button51)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BackupSave)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.Text = "TE Save Editor - Open Save"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResistPlayer_HateGroupBox.ResumeLayout(False)
        Me.ResistPlayer_HateGroupBox.PerformLayout()
        Me.ResistPlayer_ResGroupBox.ResumeLayout(False)
        Me.ResistPlayer_ResGroupBox.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.DestroyPlayer_HateGroupBox.ResumeLayout(False)
        Me.DestroyPlayer_HateGroupBox.PerformLayout()
        Me.DestroyPlayer_ResGroupBox.ResumeLayout(False)
        Me.DestroyPlayer_ResGroupBox.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ExploitPlayer_HateGroupBox.ResumeLayout(False)
        Me.ExploitPlayer_HateGroupBox.PerformLayout()
        Me.ExploitPlayer_ResGroupBox.ResumeLayout(False)
        Me.ExploitPlayer_ResGroupBox.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SubmitPlayer_HateGroupBox.ResumeLayout(False)
        Me.SubmitPlayer_HateGroupBox.PerformLayout()
        Me.SubmitPlayer_ResGroupBox.ResumeLayout(False)
        Me.SubmitPlayer_ResGroupBox.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.AppeasePlayer_HateGroupBox.ResumeLayout(False)
        Me.AppeasePlayer_HateGroupBox.PerformLayout()
        Me.AppeasePlayer_ResGroupBox.ResumeLayout(False)
        Me.AppeasePlayer_ResGroupBox.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.CooperatePlayer_HateGroupBox.ResumeLayout(False)
        Me.CooperatePlayer_HateGroupBox.PerformLayout()
        Me.CooperatePlayer_ResGroupBox.ResumeLayout(False)
        Me.CooperatePlayer_ResGroupBox.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.EscapePlayer_HateGroupBox.ResumeLayout(False)
        Me.EscapePlayer_HateGroupBox.PerformLayout()
        Me.EscapePlayer_ResGroupBox.ResumeLayout(False)
        Me.EscapePlayer_ResGroupBox.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.AlienPlayer_HateGroupBox.ResumeLayout(False)
        Me.AlienPlayer_HateGroupBox.PerformLayout()
        Me.AlienPlayer_ResGroupBox.ResumeLayout(False)
        Me.AlienPlayer_ResGroupBox.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
