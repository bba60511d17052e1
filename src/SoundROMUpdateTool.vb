' Declares the controls of a Windows Forms form laid out as seven numbered rows, 0 through 6. Each
' row has a path combo box; search-path, save-path, write-ROM, setting, set-playlist and read-out
' buttons; a CH0 and a CH1 playlist text box; two volume combo boxes; and text boxes for a time
' stamp, sound ROM size, sentences and phrases. Every control field is WithEvents, so handlers
' that name a field in a Handles clause follow whatever control that field refers to. The Setting
' region adds public string state, Object-typed info fields, and arrays whose element types and
' names mirror the numbered control families, so one kind of row control can be held at an index.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because each field here is WithEvents, assigning a new control to it detaches the
    ''' Handles-bound handlers from the old instance and attaches them to the new one, and setting
    ''' it to Nothing drops them without any error.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    ''' <summary>
    ''' The playlist text boxes come in CH0/CH1 pairs for rows 0 to 6, but they are declared in
    ''' scattered order, so find a row's pair by the digit after TextBox rather than by position.
    ''' </summary>
    Friend WithEvents TextBox6_playlist_CH1 As TextBox
    Friend WithEvents TextBox6_playlist_CH0 As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents TextBox5_playlist_CH1 As TextBox
    Friend WithEvents TextBox4_playlist_CH1 As TextBox
    Friend WithEvents TextBox5_playlist_CH0 As TextBox
    Friend WithEvents TextBox3_playlist_CH1 As TextBox
    Friend WithEvents TextBox4_playlist_CH0 As TextBox
    Friend WithEvents TextBox3_playlist_CH0 As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents TextBox2_playlist_CH1 As TextBox
    Friend WithEvents TextBox2_playlist_CH0 As TextBox
    Friend WithEvents TextBox0_playlist_CH1 As TextBox
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so the capital P here changes nothing, and
    ''' the field can be referenced as TextBox0_playlist_CH0.
    ''' </summary>
    Friend WithEvents TextBox0_Playlist_CH0 As TextBox
    Friend WithEvents TextBox1_playlist_CH1 As TextBox
    Friend WithEvents TextBox1_playlist_CH0 As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    ''' <summary>
    ''' Row buttons follow the pattern Button&lt;row&gt;_&lt;action&gt;, and the row digit is what
    ''' ties a button to the ComboBox&lt;row&gt;_path and text boxes of the same row, so keep the
    ''' digits in step when adding or renaming a row.
    ''' </summary>
    Friend WithEvents Button0_SetPlaylist As Button
    Friend WithEvents Button0_SavePath As Button
    Friend WithEvents Button0_WriteROM As Button
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Button5_SavePath As Button
    Friend WithEvents Button4_SavePath As Button
    Friend WithEvents Button3_SavePath As Button
    Friend WithEvents Button2_SavePath As Button
    Friend WithEvents Button1_SavePath As Button
    Friend WithEvents ComboBox6_path As ComboBox
    Friend WithEvents ComboBox5_path As ComboBox
    Friend WithEvents ComboBox4_path As ComboBox
    Friend WithEvents ComboBox3_path As ComboBox
    Friend WithEvents ComboBox2_path As ComboBox
    Friend WithEvents ComboBox1_path As ComboBox
    Friend WithEvents ComboBox0_path As ComboBox
    Friend WithEvents Button6_WriteROM As Button
    Friend WithEvents Button5_WriteROM As Button
    Friend WithEvents Button4_WriteROM As Button
    Friend WithEvents Button3_WriteROM As Button
    Friend WithEvents Button2_WriteROM As Button
    Friend WithEvents Button1_WriteROM As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Button6_SearchPath As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Button5_SearchPath As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Button4_SearchPath As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Button3_SearchPath As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents Button2_SearchPath As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Button1_SearchPath As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' Button1 through Button7 have no action suffix and count from 1 rather than 0, so they do not
    ''' line up with the 0-to-6 row numbering of the other button families.
    ''' </summary>
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button1_SetPlaylist As Button
    Friend WithEvents Button3_SetPlaylist As Button
    Friend WithEvents Button2_SetPlaylist As Button
    Friend WithEvents Button4_SetPlaylist As Button
    Friend WithEvents Button5_SetPlaylist As Button
    Friend WithEvents Button6_SetPlaylist As Button
    ''' <summary>
    ''' Cancel_path is the only path-related button without a row digit.
    ''' </summary>
    Friend WithEvents Cancel_path As Button
    Friend WithEvents Button0_SearchPath As Button
    Friend WithEvents Button6_SavePath As Button
    Friend WithEvents Button0_Setting As Button
    Friend WithEvents Button1_Setting As Button
    Friend WithEvents Button2_Setting As Button
    Friend WithEvents Button3_Setting As Button
    Friend WithEvents Button4_Setting As Button
    Friend WithEvents Button5_Setting As Button
    Friend WithEvents Button6_Setting As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    ''' <summary>
    ''' Rows 0 to 6 each declare the same four info text boxes in the order Sentences, Phrases,
    ''' SoundROMSize, TimeStamp, with the row's two SelectVol combo boxes placed just before or just
    ''' after them.
    ''' </summary>
    Friend WithEvents TextBox0_Sentences As TextBox
    Friend WithEvents TextBox0_Phrases As TextBox
    Friend WithEvents TextBox0_SoundROMSize As TextBox
    Friend WithEvents TextBox0_TimeStamp As TextBox
    Friend WithEvents Combobox0_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox0_SelectVol_CH1 As ComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Combobox1_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox1_SelectVol_CH1 As ComboBox
    Friend WithEvents TextBox1_Sentences As TextBox
    Friend WithEvents TextBox1_Phrases As TextBox
    Friend WithEvents TextBox1_SoundROMSize As TextBox
    Friend WithEvents TextBox1_TimeStamp As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Combobox2_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox2_SelectVol_CH1 As ComboBox
    Friend WithEvents TextBox2_Sentences As TextBox
    Friend WithEvents TextBox2_Phrases As TextBox
    Friend WithEvents TextBox2_SoundROMSize As TextBox
    Friend WithEvents TextBox2_TimeStamp As TextBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Combobox3_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox3_SelectVol_CH1 As ComboBox
    Friend WithEvents TextBox3_Sentences As TextBox
    Friend WithEvents TextBox3_Phrases As TextBox
    Friend WithEvents TextBox3_SoundROMSize As TextBox
    Friend WithEvents TextBox3_TimeStamp As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Combobox4_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox4_SelectVol_CH1 As ComboBox
    Friend WithEvents TextBox4_Sentences As TextBox
    Friend WithEvents TextBox4_Phrases As TextBox
    Friend WithEvents TextBox4_SoundROMSize As TextBox
    Friend WithEvents TextBox4_TimeStamp As TextBox
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Combobox5_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox5_SelectVol_CH1 As ComboBox
    Friend WithEvents TextBox5_Sentences As TextBox
    Friend WithEvents TextBox5_Phrases As TextBox
    Friend WithEvents TextBox5_SoundROMSize As TextBox
    Friend WithEvents TextBox5_TimeStamp As TextBox
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Combobox6_SelectVol_CH0 As ComboBox
    Friend WithEvents Combobox6_SelectVol_CH1 As ComboBox
    Friend WithEvents TextBox6_Sentences As TextBox
    Friend WithEvents TextBox6_Phrases As TextBox
    Friend WithEvents TextBox6_SoundROMSize As TextBox
    Friend WithEvents TextBox6_TimeStamp As TextBox
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    ''' <summary>
    ''' ToolTip1 is a component rather than a control; it supplies hover text for other controls on
    ''' the form.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    ''' <summary>
    ''' The seven picture boxes are numbered 2 through 8, so their digits do not match the row
    ''' digits.
    ''' </summary>
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents BacktoDefault As Button
    ''' <summary>
    ''' The ReadOut buttons use the 0-to-6 row numbering, unlike BacktoDefault just above.
    ''' </summary>
    Friend WithEvents ReadOut0 As Button
    Friend WithEvents ReadOut1 As Button
    Friend WithEvents ReadOut2 As Button
    Friend WithEvents ReadOut3 As Button
    Friend WithEvents ReadOut4 As Button
    Friend WithEvents ReadOut5 As Button
    Friend WithEvents ReadOut6 As Button

#Region "Setting"
    ''' <summary>
    ''' These fields are public, so any code holding a reference to the form can set or read them
    ''' directly; because they are strings, code that uses them must parse any number they hold, and
    ''' each one stays Nothing until it is assigned.
    ''' </summary>
    Public demo_number As String
    Public set_Demo_playlist As String
    Public vol_demo_number As String
    Public set_Demo_vol As String
    Public set_path_browse As String
    Public PlaylistMode As String

    ''' <summary>
    ''' These private fields are typed as Object, so they accept any value; member access on them is
    ''' late bound, which compiles only with Option Strict off and fails when the line runs, not at
    ''' build time, if the member does not exist.
    ''' </summary>
    Private SoundROMInfo As Object
    Private TimeStampInfo As Object
    Private SoundROMSizeInfo As Object
    Private NumOfSentenceInfo As Object
    Private NumOfPhraseInfo As Object

    ''' <summary>
    ''' Its element type matches ComboBox0_path through ComboBox6_path; the field is Nothing until
    ''' an array is assigned, so indexing it before then throws NullReferenceException.
    ''' </summary>
    Public ArrComboBox_path() As ComboBox

    ''' <summary>
    ''' Like ArrComboBox_path, these are public, so code outside the form can reach the CH0 and CH1
    ''' playlist text boxes by index; the element types match the TextBox&lt;row&gt;_playlist_CH0
    ''' and _CH1 fields.
    ''' </summary>
    Public ArrTextBox_playlist_CH0() As TextBox
    Public ArrTextBox_playlist_CH1() As TextBox

    ''' <summary>
    ''' These are private arrays for the four info text box families, so only code inside this class
    ''' can reach them.
    ''' </summary>
    Private ArrTextBox_TimeStamp() As TextBox
    Private ArrTextBox_SoundROMSize() As TextBox
    Private ArrTextBox_Sentences() As TextBox
    Private ArrTextBox_Phrases() As TextBox

    ''' <summary>
    ''' These hold the per-channel volume combo boxes, the Combobox&lt;row&gt;_SelectVol_CH0 and
    ''' _CH1 families; ArrComboBox_Vol has the same element type but no channel suffix.
    ''' </summary>
    Private ArrComboBox_Vol_CH0() As ComboBox
    Private ArrComboBox_Vol_CH1() As ComboBox
    Private ArrComboBox_Vol() As ComboBox
#End Region
End Class
