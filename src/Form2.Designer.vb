Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BackupSave = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.ResistPlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.ResistPlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_ResistHate = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ResistPlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.ResistPlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.ResistPlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Water = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Boost = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Operations = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Influence = New System.Windows.Forms.TextBox()
        Me.ResistPlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.DestroyPlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.DestroyPlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.DestroyPlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.DestroyPlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.DestroyPlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Water = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Boost = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Operations = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Influence = New System.Windows.Forms.TextBox()
        Me.DestroyPlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ExploitPlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.ExploitPlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ExploitPlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.ExploitPlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.ExploitPlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Water = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Boost = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Operations = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Influence = New System.Windows.Forms.TextBox()
        Me.ExploitPlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.SubmitPlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.SubmitPlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.SubmitPlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.SubmitPlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.SubmitPlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Water = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Boost = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Operations = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Influence = New System.Windows.Forms.TextBox()
        Me.SubmitPlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.AppeasePlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.AppeasePlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.AppeasePlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.AppeasePlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.AppeasePlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Water = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Boost = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Operations = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Influence = New System.Windows.Forms.TextBox()
        Me.AppeasePlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.CooperatePlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.CooperatePlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.CooperatePlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.CooperatePlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.CooperatePlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Water = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Boost = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Operations = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Influence = New System.Windows.Forms.TextBox()
        Me.CooperatePlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.EscapePlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.EscapePlayer_AlienPlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.EscapePlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.EscapePlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.EscapePlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Water = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Boost = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Operations = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Influence = New System.Windows.Forms.TextBox()
        Me.EscapePlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.AlienPlayer_HateGroupBox = New System.Windows.Forms.GroupBox()
        Me.AlienPlayer_AlienHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_CooperatePlayerHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_EscapePlayerHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_ExploitPlayerHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_DestroyPlayerHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_AppeasePlayerHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_SubmitPlayerHate = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_ResistPlayerHate = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.AlienPlayer_ResGroupBox = New System.Windows.Forms.GroupBox()
        Me.AlienPlayer_Antimatter = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.AlienPlayer_Exotics = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Fissiles = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_NobleMetals = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_BaseMetals = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Volatiles = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Water = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Boost = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Operations = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Influence = New System.Windows.Forms.TextBox()
        Me.AlienPlayer_Money = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.ResistPlayer_HateGroupBox.SuspendLayout()
        Me.ResistPlayer_ResGroupBox.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.DestroyPlayer_HateGroupBox.SuspendLayout()
        Me.DestroyPlayer_ResGroupBox.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.ExploitPlayer_HateGroupBox.SuspendLayout()
        Me.ExploitPlayer_ResGroupBox.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SubmitPlayer_HateGroupBox.SuspendLayout()
        Me.SubmitPlayer_ResGroupBox.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.AppeasePlayer_HateGroupBox.SuspendLayout()
        Me.AppeasePlayer_ResGroupBox.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.CooperatePlayer_HateGroupBox.SuspendLayout()
        Me.CooperatePlayer_ResGroupBox.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.EscapePlayer_HateGroupBox.SuspendLayout()
        Me.EscapePlayer_ResGroupBox.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.AlienPlayer_HateGroupBox.SuspendLayout()
        Me.AlienPlayer_ResGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1270, 928)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Save File"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BackupSave
        '
        Me.BackupSave.AutoSize = True
        Me.BackupSave.Checked = True
        Me.BackupSave.CheckState = System.Windows.Forms.CheckState.Checked
        Me.BackupSave.Location = New System.Drawing.Point(1146, 932)
        Me.BackupSave.Name = "BackupSave"
        Me.BackupSave.Size = New System.Drawing.Size(112, 17)
        Me.BackupSave.TabIndex = 1
        Me.BackupSave.Text = "Backup old save?"
        Me.BackupSave.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1357, 910)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.ResistPlayer_HateGroupBox)
        Me.TabPage1.Controls.Add(Me.ResistPlayer_ResGroupBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "The Resistance"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button21)
        Me.GroupBox10.Controls.Add(Me.Button22)
        Me.GroupBox10.Controls.Add(Me.Button23)
        Me.GroupBox10.Controls.Add(Me.Button24)
        Me.GroupBox10.Controls.Add(Me.Button25)
        Me.GroupBox10.Controls.Add(Me.Label110)
        Me.GroupBox10.Controls.Add(Me.Button26)
        Me.GroupBox10.Controls.Add(Me.Label129)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox10.TabIndex = 27
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Other Faction Options"
        '
        'Button21
        '
        Me.Button21.Enabled = False
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(270, 121)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(135, 23)
        Me.Button21.TabIndex = 7
        Me.Button21.Text = "Globe Deployment"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Enabled = False
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(270, 92)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(135, 23)
        Me.Button22.TabIndex = 6
        Me.Button22.Text = "Globe Editor"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Enabled = False
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(141, 121)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(123, 23)
        Me.Button23.TabIndex = 5
        Me.Button23.Text = "Hab Deployment"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Enabled = False
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(141, 92)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(123, 23)
        Me.Button24.TabIndex = 4
        Me.Button24.Text = "Hab Editor"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Enabled = False
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(12, 121)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(123, 23)
        Me.Button25.TabIndex = 3
        Me.Button25.Text = "Ship Deployment"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(101, 55)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(206, 24)
        Me.Label110.TabIndex = 2
        Me.Label110.Text = "Coming in Version .3"
        '
        'Button26
        '
        Me.Button26.Enabled = False
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(12, 92)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(123, 23)
        Me.Button26.TabIndex = 1
        Me.Button26.Text = "Ship Editor"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(529, 150)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(206, 24)
        Me.Label129.TabIndex = 0
        Me.Label129.Text = "Coming in Version .2"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label130)
        Me.GroupBox11.Controls.Add(Me.Label149)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(919, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(411, 369)
        Me.GroupBox11.TabIndex = 26
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Councilor Editor"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(101, 169)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(206, 24)
        Me.Label130.TabIndex = 1
        Me.Label130.Text = "Coming in Version .2"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(529, 150)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(206, 24)
        Me.Label149.TabIndex = 0
        Me.Label149.Text = "Coming in Version .2"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label150)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(19, 564)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(1311, 312)
        Me.GroupBox12.TabIndex = 25
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Technology Unlocked"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(529, 150)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(206, 24)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "Coming in Version .2"
        '
        'ResistPlayer_HateGroupBox
        '
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_AlienPlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_CooperatePlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_EscapePlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_ExploitPlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_DestroyPlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_AppeasePlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_SubmitPlayerHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.ResistPlayer_ResistHate)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label11)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label14)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label15)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label16)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label17)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label18)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label19)
        Me.ResistPlayer_HateGroupBox.Controls.Add(Me.Label20)
        Me.ResistPlayer_HateGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistPlayer_HateGroupBox.Location = New System.Drawing.Point(18, 324)
        Me.ResistPlayer_HateGroupBox.Name = "ResistPlayer_HateGroupBox"
        Me.ResistPlayer_HateGroupBox.Size = New System.Drawing.Size(879, 219)
        Me.ResistPlayer_HateGroupBox.TabIndex = 20
        Me.ResistPlayer_HateGroupBox.TabStop = False
        Me.ResistPlayer_HateGroupBox.Text = "Faction Hate"
        '
        'ResistPlayer_AlienPlayerHate
        '
        Me.ResistPlayer_AlienPlayerHate.Location = New System.Drawing.Point(660, 166)
        Me.ResistPlayer_AlienPlayerHate.Name = "ResistPlayer_AlienPlayerHate"
        Me.ResistPlayer_AlienPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_AlienPlayerHate.TabIndex = 17
        '
        'ResistPlayer_CooperatePlayerHate
        '
        Me.ResistPlayer_CooperatePlayerHate.Location = New System.Drawing.Point(660, 121)
        Me.ResistPlayer_CooperatePlayerHate.Name = "ResistPlayer_CooperatePlayerHate"
        Me.ResistPlayer_CooperatePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_CooperatePlayerHate.TabIndex = 16
        '
        'ResistPlayer_EscapePlayerHate
        '
        Me.ResistPlayer_EscapePlayerHate.Location = New System.Drawing.Point(660, 74)
        Me.ResistPlayer_EscapePlayerHate.Name = "ResistPlayer_EscapePlayerHate"
        Me.ResistPlayer_EscapePlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_EscapePlayerHate.TabIndex = 15
        '
        'ResistPlayer_ExploitPlayerHate
        '
        Me.ResistPlayer_ExploitPlayerHate.Location = New System.Drawing.Point(660, 33)
        Me.ResistPlayer_ExploitPlayerHate.Name = "ResistPlayer_ExploitPlayerHate"
        Me.ResistPlayer_ExploitPlayerHate.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_ExploitPlayerHate.TabIndex = 14
        '
        'ResistPlayer_DestroyPlayerHate
        '
        Me.ResistPlayer_DestroyPlayerHate.Location = New System.Drawing.Point(224, 166)
        Me.ResistPlayer_DestroyPlayerHate.Name = "ResistPlayer_DestroyPlayerHate"
        Me.ResistPlayer_DestroyPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ResistPlayer_DestroyPlayerHate.TabIndex = 13
        '
        'ResistPlayer_AppeasePlayerHate
        '
        Me.ResistPlayer_AppeasePlayerHate.Location = New System.Drawing.Point(224, 121)
        Me.ResistPlayer_AppeasePlayerHate.Name = "ResistPlayer_AppeasePlayerHate"
        Me.ResistPlayer_AppeasePlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ResistPlayer_AppeasePlayerHate.TabIndex = 12
        '
        'ResistPlayer_SubmitPlayerHate
        '
        Me.ResistPlayer_SubmitPlayerHate.Location = New System.Drawing.Point(224, 80)
        Me.ResistPlayer_SubmitPlayerHate.Name = "ResistPlayer_SubmitPlayerHate"
        Me.ResistPlayer_SubmitPlayerHate.Size = New System.Drawing.Size(188, 29)
        Me.ResistPlayer_SubmitPlayerHate.TabIndex = 11
        '
        'ResistPlayer_ResistHate
        '
        Me.ResistPlayer_ResistHate.Enabled = False
        Me.ResistPlayer_ResistHate.Location = New System.Drawing.Point(224, 33)
        Me.ResistPlayer_ResistHate.Name = "ResistPlayer_ResistHate"
        Me.ResistPlayer_ResistHate.Size = New System.Drawing.Size(188, 29)
        Me.ResistPlayer_ResistHate.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(42, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 20)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Humanity First:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(529, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 20)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Aliens"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(529, 127)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 20)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "The Academy"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(529, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 20)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Project Exodus"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(529, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 20)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "The Initiative:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(42, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(97, 20)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Protectorate"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(42, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 20)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Servants"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(42, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 20)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Resistance:"
        '
        'ResistPlayer_ResGroupBox
        '
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Antimatter)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label161)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Exotics)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Fissiles)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_NobleMetals)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_BaseMetals)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Volatiles)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Water)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Boost)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Operations)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Influence)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.ResistPlayer_Money)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label10)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label9)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label8)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label7)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label6)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label5)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label4)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label3)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label2)
        Me.ResistPlayer_ResGroupBox.Controls.Add(Me.Label1)
        Me.ResistPlayer_ResGroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistPlayer_ResGroupBox.Location = New System.Drawing.Point(18, 3)
        Me.ResistPlayer_ResGroupBox.Name = "ResistPlayer_ResGroupBox"
        Me.ResistPlayer_ResGroupBox.Size = New System.Drawing.Size(879, 305)
        Me.ResistPlayer_ResGroupBox.TabIndex = 1
        Me.ResistPlayer_ResGroupBox.TabStop = False
        Me.ResistPlayer_ResGroupBox.Text = "Resources:"
        '
        'ResistPlayer_Antimatter
        '
        Me.ResistPlayer_Antimatter.Location = New System.Drawing.Point(224, 212)
        Me.ResistPlayer_Antimatter.Name = "ResistPlayer_Antimatter"
        Me.ResistPlayer_Antimatter.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Antimatter.TabIndex = 25
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(42, 218)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(87, 20)
        Me.Label161.TabIndex = 24
        Me.Label161.Text = "Antimatter:"
        '
        'ResistPlayer_Exotics
        '
        Me.ResistPlayer_Exotics.Location = New System.Drawing.Point(660, 253)
        Me.ResistPlayer_Exotics.Name = "ResistPlayer_Exotics"
        Me.ResistPlayer_Exotics.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Exotics.TabIndex = 19
        '
        'ResistPlayer_Fissiles
        '
        Me.ResistPlayer_Fissiles.Location = New System.Drawing.Point(660, 212)
        Me.ResistPlayer_Fissiles.Name = "ResistPlayer_Fissiles"
        Me.ResistPlayer_Fissiles.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Fissiles.TabIndex = 18
        '
        'ResistPlayer_NobleMetals
        '
        Me.ResistPlayer_NobleMetals.Location = New System.Drawing.Point(660, 166)
        Me.ResistPlayer_NobleMetals.Name = "ResistPlayer_NobleMetals"
        Me.ResistPlayer_NobleMetals.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_NobleMetals.TabIndex = 17
        '
        'ResistPlayer_BaseMetals
        '
        Me.ResistPlayer_BaseMetals.Location = New System.Drawing.Point(660, 121)
        Me.ResistPlayer_BaseMetals.Name = "ResistPlayer_BaseMetals"
        Me.ResistPlayer_BaseMetals.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_BaseMetals.TabIndex = 16
        '
        'ResistPlayer_Volatiles
        '
        Me.ResistPlayer_Volatiles.Location = New System.Drawing.Point(660, 74)
        Me.ResistPlayer_Volatiles.Name = "ResistPlayer_Volatiles"
        Me.ResistPlayer_Volatiles.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Volatiles.TabIndex = 15
        '
        'ResistPlayer_Water
        '
        Me.ResistPlayer_Water.Location = New System.Drawing.Point(660, 33)
        Me.ResistPlayer_Water.Name = "ResistPlayer_Water"
        Me.ResistPlayer_Water.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Water.TabIndex = 14
        '
        'ResistPlayer_Boost
        '
        Me.ResistPlayer_Boost.Location = New System.Drawing.Point(224, 167)
        Me.ResistPlayer_Boost.Name = "ResistPlayer_Boost"
        Me.ResistPlayer_Boost.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Boost.TabIndex = 13
        '
        'ResistPlayer_Operations
        '
        Me.ResistPlayer_Operations.Location = New System.Drawing.Point(224, 124)
        Me.ResistPlayer_Operations.Name = "ResistPlayer_Operations"
        Me.ResistPlayer_Operations.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Operations.TabIndex = 12
        '
        'ResistPlayer_Influence
        '
        Me.ResistPlayer_Influence.Location = New System.Drawing.Point(224, 83)
        Me.ResistPlayer_Influence.Name = "ResistPlayer_Influence"
        Me.ResistPlayer_Influence.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Influence.TabIndex = 11
        '
        'ResistPlayer_Money
        '
        Me.ResistPlayer_Money.Location = New System.Drawing.Point(224, 36)
        Me.ResistPlayer_Money.Name = "ResistPlayer_Money"
        Me.ResistPlayer_Money.Size = New System.Drawing.Size(191, 29)
        Me.ResistPlayer_Money.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(42, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 20)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Boost:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(529, 259)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Exotics:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(529, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 20)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Fissiles:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(529, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Noble Metals:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(529, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 20)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Base Metals:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(529, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 20)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Volatiles:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(529, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Water:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Operations:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(42, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Influence:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Money:"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.DestroyPlayer_HateGroupBox)
        Me.TabPage4.Controls.Add(Me.DestroyPlayer_ResGroupBox)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1349, 884)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Humanity First"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button15)
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.Button17)
        Me.GroupBox7.Controls.Add(Me.Button18)
        Me.GroupBox7.Controls.Add(Me.Button19)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.Button20)
        Me.GroupBox7.Controls.Add(Me.Label69)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(919, 383)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(411, 165)
        Me.GroupBox7.TabIndex = 27
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Other Faction Options"
        '
        'Button15
        '
        Me.Button15.Enabled = False
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(270, 121)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(135, 23)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "Globe Deployment"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(270, 92)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(135, 23)
        Me.Button16.TabIndex = 6
        Me.Button16.Text = "Globe Editor"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Enabled = False
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(141, 121)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(123, 23)
        Me.Button17.TabIndex = 5
        Me.Button17.Text = "Hab Deployment"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Enabled = False
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(141, 92)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(123, 23)
        Me.Button18.TabIndex = 4
        Me.Button18.Text = "Hab Editor"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Enabled = False
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(12, 121)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(123, 23)
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "Ship Deployment"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
