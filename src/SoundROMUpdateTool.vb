' Declares a Windows Forms form that keeps its state in public String fields, late-bound Object
' fields and arrays of controls, plus seven numbered groups (0 to 6) of pitch and speed combo
' boxes, label pairs and update buttons. The arrays are declared without bounds, so each one is
' Nothing until code assigns it, and indexing must come after that. The WithEvents declarations
' let handlers bind to these buttons and combo boxes through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    'Windows Form デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public, so any code holding the form can read or overwrite it; as a String it starts as
    ''' Nothing until something assigns it.
    ''' </summary>
    Public demo_number As String
    '-----------------------------------------------------------------
    '<<Preset>>      Preset
    '-----------------------------------------------------------------
    '<<UPDATE>>
    Public set_Demo_playlist As String
    '------------------------
    '-------------------------
    '-------------------------
    ''' <summary>
    ''' A single String, not an array, so only one preset's volume choice can be held at a time.
    ''' </summary>
    Public vol_demo_number As String
    ''' <summary>
    ''' Public like the fields around it, so its value can change between uses from outside the
    ''' form.
    ''' </summary>
    Public set_Demo_vol As String
    Public set_path_browse As String
    Public PlaylistMode As String
    ''' <summary>
    ''' Typed as Object, so member access on these five fields is late bound and resolved at run
    ''' time; a missing member fails then, not at compile time, and such access compiles only with
    ''' Option Strict Off.
    ''' </summary>
    Dim SoundROMInfo As Object
    Dim TimeStampInfo As Object
    Dim SoundROMSizeInfo As Object
    Dim NumOfSentenceInfo As Object
    Dim NumOfPhraseInfo As Object

    '---------------------------------
    Public ArrComboBox_path() As ComboBox
    ''' <summary>
    ''' Public arrays with no bounds given; indexing one before it is assigned raises a
    ''' NullReferenceException.
    ''' </summary>
    Public ArrTextBox_playlist_CH0() As TextBox
    Public ArrTextBox_playlist_CH1() As TextBox
    ''' <summary>
    ''' Dim at class level makes these Private, unlike the Public path and playlist arrays above.
    ''' </summary>
    Dim ArrTextBox_TimeStamp() As TextBox
    Dim ArrTextBox_SoundROMSize() As TextBox
    Dim ArrTextBox_Sentences() As TextBox
    Dim ArrTextBox_Phrases() As TextBox

    ''' <summary>
    ''' The CH0 and CH1 volume boxes of each slot, and the same boxes all together (without a
    ''' channel suffix), through which their lists are filled.
    ''' </summary>
    Dim ArrComboBox_Vol_CH0() As ComboBox
    ''' <summary>
    ''' Declared without size, so like the arrays above they must be assigned before any element is
    ''' read.
    ''' </summary>
    Dim ArrComboBox_Vol_CH1() As ComboBox
    Dim ArrComboBox_Vol() As ComboBox
    ''' <summary>
    ''' Private per-slot speed and pitch arrays; their length is not fixed here and comes from
    ''' whatever array is later assigned.
    ''' </summary>
    Dim ArrComboBox_Speed() As ComboBox
    Dim ArrComboBox_Pitch() As ComboBox

    '------------------------------------------------------------
    Friend WithEvents ReadOut3 As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents makes these buttons available to Handles clauses; their numbering starts at 3.
    ''' </summary>
    Friend WithEvents ReadOut4 As System.Windows.Forms.Button
    Friend WithEvents ReadOut5 As System.Windows.Forms.Button
    Friend WithEvents ReadOut6 As System.Windows.Forms.Button
    ''' <summary>
    ''' Slot 0's pitch and speed boxes followed by two labels; the same four-control group repeats
    ''' for slots 1 to 6, with label numbers rising by two per slot, from 71 and 72 for slot 0 up to
    ''' 83 and 84 for slot 6.
    ''' </summary>
    Friend WithEvents Combobox0_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox0_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Combobox1_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox1_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Combobox2_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox2_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Combobox3_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox3_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Combobox4_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox4_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Combobox5_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox5_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Combobox6_SelectPitch As System.Windows.Forms.ComboBox
    Friend WithEvents Combobox6_SelectSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    ''' <summary>
    ''' One update button per slot, numbered 0 to 6 to match the combo box groups above.
    ''' </summary>
    Friend WithEvents Button0_UpdateAddROM As System.Windows.Forms.Button
    Friend WithEvents Button1_UpdateAddROM As System.Windows.Forms.Button
    Friend WithEvents Button2_UpdateAddROM As System.Windows.Forms.Button
    Friend WithEvents Button3_UpdateAddROM As System.Windows.Forms.Button
    Friend WithEvents Button4_UpdateAddROM As System.Windows.Forms.Button
    Friend WithEvents Button5_UpdateAddROM As System.Windows.Forms.Button
    Friend WithEvents Button6_UpdateAddROM As System.Windows.Forms.Button
End Class
