Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any handler that uses a Handles clause on this field is attached
    ''' automatically. If the field is ever reassigned, that handler moves to the new instance.
    ''' </summary>
    Friend WithEvents Button1 As Button
    ''' <summary>
    ''' A CheckBox exposes its state through Checked and CheckState, so code that reads this option
    ''' at run time gets a Boolean directly and needs no parsing.
    ''' </summary>
    Friend WithEvents BackupSave As CheckBox
    ''' <summary>
    ''' The order of pages in the TabPages collection decides where each tab appears, not the number
    ''' in its name or the order of these field declarations.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    ''' <summary>
    ''' Field names follow a Prefix_Suffix pattern: a GroupBox shares its prefix with the TextBoxes
    ''' declared after it, and the suffix names the value each box holds.
    ''' </summary>
    Friend WithEvents ResistPlayer_ResGroupBox As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label10 As Label
    ''' <summary>
    ''' TextBox.Text is always a String, so each of these values must be converted before it is used
    ''' as a number. Blank or non-numeric text has to be handled at that point.
    ''' </summary>
    Friend WithEvents ResistPlayer_Exotics As TextBox
    Friend WithEvents ResistPlayer_Fissiles As TextBox
    Friend WithEvents ResistPlayer_NobleMetals As TextBox
    Friend WithEvents ResistPlayer_BaseMetals As TextBox
    Friend WithEvents ResistPlayer_Volatiles As TextBox
    Friend WithEvents ResistPlayer_Water As TextBox
    Friend WithEvents ResistPlayer_Boost As TextBox
    Friend WithEvents ResistPlayer_Operations As TextBox
    Friend WithEvents ResistPlayer_Influence As TextBox
    Friend WithEvents Button2 As Button
    ''' <summary>
    ''' The hate entries repeat the pattern of the resource group, one TextBox per player prefix.
    ''' The Resist entry here is named ResistPlayer_ResistHate instead of
    ''' ResistPlayer_ResistPlayerHate, so any code that builds control names from the pattern must
    ''' treat it separately.
    ''' </summary>
    Friend WithEvents ResistPlayer_HateGroupBox As GroupBox
    Friend WithEvents ResistPlayer_AlienPlayerHate As TextBox
    Friend WithEvents ResistPlayer_CooperatePlayerHate As TextBox
    Friend WithEvents ResistPlayer_EscapePlayerHate As TextBox
    Friend WithEvents ResistPlayer_ExploitPlayerHate As TextBox
    Friend WithEvents ResistPlayer_DestroyPlayerHate As TextBox
    Friend WithEvents ResistPlayer_AppeasePlayerHate As TextBox
    Friend WithEvents ResistPlayer_SubmitPlayerHate As TextBox
    Friend WithEvents ResistPlayer_ResistHate As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    ''' <summary>
    ''' Money is declared after the hate labels but belongs with this prefix's values. Field
    ''' declaration order has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents ResistPlayer_Money As TextBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents DestroyPlayer_HateGroupBox As GroupBox
    Friend WithEvents DestroyPlayer_AlienPlayerHate As TextBox
    Friend WithEvents DestroyPlayer_CooperatePlayerHate As TextBox
    Friend WithEvents DestroyPlayer_EscapePlayerHate As TextBox
    Friend WithEvents DestroyPlayer_ExploitPlayerHate As TextBox
    Friend WithEvents DestroyPlayer_DestroyPlayerHate As TextBox
    Friend WithEvents DestroyPlayer_AppeasePlayerHate As TextBox
    Friend WithEvents DestroyPlayer_SubmitPlayerHate As TextBox
    Friend WithEvents DestroyPlayer_ResistPlayerHate As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents DestroyPlayer_ResGroupBox As GroupBox
    Friend WithEvents DestroyPlayer_Exotics As TextBox
    Friend WithEvents DestroyPlayer_Fissiles As TextBox
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label108 As Label
    ''' <summary>
    ''' CooperatePlayer and EscapePlayer each declare a Money TextBox right after Influence, inside
    ''' their resource block. This differs from the ResistPlayer fields, where Money is declared
    ''' later.
    ''' </summary>
    Friend WithEvents CooperatePlayer_ResGroupBox As GroupBox
    Friend WithEvents CooperatePlayer_Exotics As TextBox
    Friend WithEvents CooperatePlayer_Fissiles As TextBox
    Friend WithEvents CooperatePlayer_NobleMetals As TextBox
    Friend WithEvents CooperatePlayer_BaseMetals As TextBox
    Friend WithEvents CooperatePlayer_Volatiles As TextBox
    Friend WithEvents CooperatePlayer_Water As TextBox
    Friend WithEvents CooperatePlayer_Boost As TextBox
    Friend WithEvents CooperatePlayer_Operations As TextBox
    Friend WithEvents CooperatePlayer_Influence As TextBox
    Friend WithEvents CooperatePlayer_Money As TextBox
    Friend WithEvents Label111 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label114 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label117 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents EscapePlayer_HateGroupBox As GroupBox
    Friend WithEvents EscapePlayer_AlienPlayerHate As TextBox
    Friend WithEvents EscapePlayer_CooperatePlayerHate As TextBox
    Friend WithEvents EscapePlayer_EscapePlayerHate As TextBox
    Friend WithEvents EscapePlayer_ExploitPlayerHate As TextBox
    Friend WithEvents EscapePlayer_DestroyPlayerHate As TextBox
    Friend WithEvents EscapePlayer_AppeasePlayerHate As TextBox
    Friend WithEvents EscapePlayer_SubmitPlayerHate As TextBox
    Friend WithEvents EscapePlayer_ResistPlayerHate As TextBox
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label128 As Label
    ''' <summary>
    ''' These use the same suffixes as the ResistPlayer resource fields, so a value is read the same
    ''' way for each prefix once the prefix is chosen.
    ''' </summary>
    Friend WithEvents EscapePlayer_ResGroupBox As GroupBox
    Friend WithEvents EscapePlayer_Exotics As TextBox
    Friend WithEvents EscapePlayer_Fissiles As TextBox
    Friend WithEvents EscapePlayer_NobleMetals As TextBox
    Friend WithEvents EscapePlayer_BaseMetals As TextBox
    Friend WithEvents EscapePlayer_Volatiles As TextBox
    Friend WithEvents EscapePlayer_Water As TextBox
    Friend WithEvents EscapePlayer_Boost As TextBox
    Friend WithEvents EscapePlayer_Operations As TextBox
    Friend WithEvents EscapePlayer_Influence As TextBox
    Friend WithEvents EscapePlayer_Money As TextBox
    Friend WithEvents Label131 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label137 As Label
    Friend WithEvents Label138 As Label
    Friend WithEvents Label139 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents AlienPlayer_HateGroupBox As GroupBox
    Friend WithEvents AlienPlayer_CooperatePlayerHate As TextBox
    Friend WithEvents AlienPlayer_EscapePlayerHate As TextBox
    Friend WithEvents AlienPlayer_ExploitPlayerHate As TextBox
    Friend WithEvents AlienPlayer_DestroyPlayerHate As TextBox
    Friend WithEvents AlienPlayer_AppeasePlayerHate As TextBox
    Friend WithEvents Label189 As Label
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents Label190 As Label
    Friend WithEvents Label191 As Label
    Friend WithEvents GroupBox24 As GroupBox
    Friend WithEvents Label192 As Label
    Friend WithEvents Button51 As Button

    ''' <summary>
    ''' Typed Object, so its members are late-bound. Calls on it need Option Strict Off or a cast,
    ''' and a missing member fails only at run time, not at compile time.
    ''' </summary>
    Public loadedSave As Object
    ''' <summary>
    ''' Created along with the form, so it starts empty rather than Nothing. Keys are unique: Add
    ''' with an existing key throws ArgumentException, while assigning through the indexer replaces
    ''' the stored String. Reading a missing key through the indexer throws KeyNotFoundException,
    ''' which TryGetValue avoids.
    ''' </summary>
    Public players As New Dictionary(Of Integer, String)
    ''' <summary>
    ''' These three JObject fields start as Nothing, so each must be assigned before any member is
    ''' read. JObject is a reference type: setting one field from another makes both point to the
    ''' same tree, and a change made through either is seen by both unless DeepClone is used to copy
    ''' it.
    ''' </summary>
    Public parsejson As JObject
    ''' <summary>
    ''' Because this field is Public, it can be replaced from outside the form, so code here cannot
    ''' assume it still holds the object it last set.
    ''' </summary>
    Public updatejson As JObject
    ''' <summary>
    ''' JObject.ToString() returns indented JSON, while ToString(Formatting.None) returns it on one
    ''' line. This matters whenever the text is compared or written back.
    ''' </summary>
    Public originaljson As JObject
End Class
