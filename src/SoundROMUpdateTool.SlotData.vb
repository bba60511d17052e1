' Holds per-slot project, playlist, ROM and volume data as parallel public and private arrays,
' along with fixed relative paths to the tool's config and playlist files, and releases the form's
' component container when the form is disposed.
Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    'config folders
    Public configfile As String = ".\tools\config.ini"                  'config 
    ''' <summary>
    ''' These paths begin with ".\", so they resolve against the process's current working
    ''' directory, not necessarily the executable's folder.
    ''' </summary>
    Public preinstallfile As String = ".\tools\SetDemo.ini"
    Public tempfile As String = ".\tools\temp_playlist.txt"
    Public finalplaylist As String = ".\tools\finalplaylist\PlayList_C31D50.txt"
    ''' <summary>
    ''' A bound of 7 gives eight elements, indexes 0 to 7.
    ''' </summary>
    Public PresetDemoFolder(7) As String
    Public PresetPlaylistPath(7) As String
    Public PresetPlaylistName(7) As String
    Public PresetSoundRomPath(7), PresetSoundRomName(7) As String

    Public CustomFolderPath(7) As String
    Public Project_Description(7) As String
    Public Project_Address(7) As String
    Public ProjectName(7) As String
    Public ProjectNameUpdate(7) As String
    ''' <summary>
    ''' A bound of 5 gives six elements, indexes 0 to 5.
    ''' </summary>
    Public PreSoundROM(5) As String
    Public PrePlaylist(5) As String
    Public PreMenu(5) As String
    ''' <summary>
    ''' These are declared As Object, so unlike the neighbouring String arrays they can hold values
    ''' of any type.
    ''' </summary>
    Public playlist_DIPSW(7), playlist_ADRS(7) As Object
    Public ROM_Path(7) As String
    Private ROM_path_on_config(7) As String
    Public playlist_CH0(7) As String
    Public playlist_CH1(7) As String
    Private volume_CH0(7) As String
    Private volume_CH1(7) As String
    ''' <summary>
    ''' A bound of 30 gives 31 entries, indexes 0 to 30.
    ''' </summary>
    Private volume_db(30) As String
    Private volume_value(30) As String
    Private TimeStamp(7) As String
    Private SoundRomSize(7) As String
    Private Sentences(7) As String
    Private Phrases(7) As String
    Public AdditionalROMUpdate(7) As String

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only when disposing is true and the container is not
            ' Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
