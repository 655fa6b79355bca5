' Holds the form's shared state: relative paths to tool files and fixed-size string arrays that
' are mostly indexed by project slot, plus the constructor and dispose logic. Arrays declared with
' (7) have eight elements, indexes 0 through 7; the (5) arrays hold six and the (30) arrays
' thirty-one.
Imports System.ComponentModel


Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Paths beginning with ".\" resolve against the process's current working directory, which may
    ''' differ from the executable's folder.
    ''' </summary>
    Public configfile As String = ".\tools\config.ini"
    Public preinstallfile As String = ".\tools\SetDemo.ini"
    Public tempfile As String = ".\tools\temp_playlist.txt"
    Public finalplaylist As String = ".\tools\finalplaylist\PlayList_C31D50.txt"

    Public PresetDemoFolder(7) As String
    Public PresetPlaylistPath(7) As String
    Public PresetPlaylistName(7) As String
    Public PresetSoundRomPath(7) As String
    Public PresetSoundRomName(7) As String
    Public CustomFolderPath(7) As String
    Public Project_Description(7) As String
    Public Project_Address(7) As String
    Public ProjectName(7) As String
    Public ProjectNameUpdate(7) As String
    Public PreSoundROM(5) As String
    Public PrePlaylist(5) As String
    Public PreMenu(5) As String
    ''' <summary>
    ''' With no As clause, these two arrays hold Object elements.
    ''' </summary>
    Public playlist_DIPSW(7)
    Public playlist_ADRS(7)
    Public ROM_Path(7) As String
    ''' <summary>
    ''' Dim at class level makes these fields Private to this class.
    ''' </summary>
    Dim ROM_path_on_config(7) As String

    Public playlist_CH0(7) As String
    Public playlist_CH1(7) As String


    Dim volume_CH0(7) As String
    Dim volume_CH1(7) As String
    Dim speed_CH0(7) As String
    Dim pitch_CH0(7) As String


    Dim volume_db(30) As String
    Dim volume_value(30) As String
    Dim speed_percent(5) As String
    Dim speed_value(5) As String
    Dim pitch_percent(5) As String
    Dim pitch_value(5) As String
    Dim TimeStamp(7) As String
    Dim SoundRomSize(7) As String
    Dim Sentences(7) As String
    Dim Phrases(7) As String
    Public AddionalROMUpdate(7) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally ensures the base Dispose runs even if disposing the components throws.
        Try
            ' Components are disposed only on explicit disposal, not when disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
