' Declares the controls and fields of a Windows Forms window: checkbox arrays for channels CH0 and
' CH1, paired set and clear buttons for CH1 entries in ranges of ten, labels and a tooltip.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class set_playlist
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without a size, so each array is Nothing until one is assigned.
    ''' </summary>
    Public CheckBox_playlist_CH1 As CheckBox()
    Public CheckBox_playlist_CH0 As CheckBox()
    ''' <summary>
    ''' WithEvents lets methods bind to these buttons' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Button_SetPlaylist_41_50_CH1 As Button
    Friend WithEvents Button_ClearPlaylist_41_50_CH1 As Button
    Friend WithEvents Button_SetPlaylist_31_40_CH1 As Button
    Friend WithEvents Button_ClearPlaylist_31_40_CH1 As Button
    Friend WithEvents Button_SetPlaylist_21_30_CH1 As Button
    Friend WithEvents Button_ClearPlaylist_21_30_CH1 As Button
    Friend WithEvents Button_SetPlaylist_01_10_CH1 As Button
    Friend WithEvents Button_ClearPlaylist_01_10_CH1 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Button_SetPlaylist_11_20_CH1 As Button
    Friend WithEvents Button_ClearPlaylist_11_20_CH1 As Button
    Friend WithEvents Playlist_Demo As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ToolTip1 As ToolTip

    ''' <summary>
    ''' Byte holds only 0 to 255.
    ''' </summary>
    Dim demo_number As Byte
    Dim MyCheckBoxes() As CheckBox
    Dim MyTextBoxes() As TextBox
End Class
