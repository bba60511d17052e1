Imports System.Drawing                'add in order to use font change code
Imports System.IO              'add code to access 'File', 'Directory' objects
Imports Microsoft.VisualBasic.FileIO

Partial Public Class SoundROMUpdateTool
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SoundROMUpdateTool))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox6_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox6_playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox5_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox4_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox5_playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.TextBox3_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox4_playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.TextBox3_playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox2_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox2_playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.TextBox0_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox0_Playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.TextBox1_playlist_CH1 = New System.Windows.Forms.TextBox()
        Me.TextBox1_playlist_CH0 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button0_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button0_SavePath = New System.Windows.Forms.Button()
        Me.Button0_WriteROM = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button5_SavePath = New System.Windows.Forms.Button()
        Me.Button4_SavePath = New System.Windows.Forms.Button()
        Me.Button3_SavePath = New System.Windows.Forms.Button()
        Me.Button2_SavePath = New System.Windows.Forms.Button()
        Me.Button1_SavePath = New System.Windows.Forms.Button()
        Me.ComboBox6_path = New System.Windows.Forms.ComboBox()
        Me.ComboBox5_path = New System.Windows.Forms.ComboBox()
        Me.ComboBox4_path = New System.Windows.Forms.ComboBox()
        Me.ComboBox3_path = New System.Windows.Forms.ComboBox()
        Me.ComboBox2_path = New System.Windows.Forms.ComboBox()
        Me.ComboBox1_path = New System.Windows.Forms.ComboBox()
        Me.ComboBox0_path = New System.Windows.Forms.ComboBox()
        Me.Button6_WriteROM = New System.Windows.Forms.Button()
        Me.Button5_WriteROM = New System.Windows.Forms.Button()
        Me.Button4_WriteROM = New System.Windows.Forms.Button()
        Me.Button3_WriteROM = New System.Windows.Forms.Button()
        Me.Button2_WriteROM = New System.Windows.Forms.Button()
        Me.Button1_WriteROM = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button6_SearchPath = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button5_SearchPath = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button4_SearchPath = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button3_SearchPath = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button2_SearchPath = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1_SearchPath = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button1_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button3_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button2_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button4_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button5_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button6_SetPlaylist = New System.Windows.Forms.Button()
        Me.Cancel_path = New System.Windows.Forms.Button()
        Me.Button0_SearchPath = New System.Windows.Forms.Button()
        Me.Button6_SavePath = New System.Windows.Forms.Button()
        Me.Button0_Setting = New System.Windows.Forms.Button()
        Me.Button1_Setting = New System.Windows.Forms.Button()
        Me.Button2_Setting = New System.Windows.Forms.Button()
        Me.Button3_Setting = New System.Windows.Forms.Button()
        Me.Button4_Setting = New System.Windows.Forms.Button()
        Me.Button5_Setting = New System.Windows.Forms.Button()
        Me.Button6_Setting = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox0_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox0_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox0_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox0_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Combobox0_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox0_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Combobox1_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox1_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox1_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox1_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox1_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Combobox2_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox2_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.TextBox2_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox2_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox2_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox2_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Combobox3_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox3_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.TextBox3_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox3_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox3_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox3_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Combobox4_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox4_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.TextBox4_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox4_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox4_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox4_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Combobox5_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox5_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.TextBox5_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox5_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox5_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox5_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Combobox6_SelectVol_CH0 = New System.Windows.Forms.ComboBox()
        Me.Combobox6_SelectVol_CH1 = New System.Windows.Forms.ComboBox()
        Me.TextBox6_Sentences = New System.Windows.Forms.TextBox()
        Me.TextBox6_Phrases = New System.Windows.Forms.TextBox()
        Me.TextBox6_SoundROMSize = New System.Windows.Forms.TextBox()
        Me.TextBox6_TimeStamp = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BacktoDefault = New System.Windows.Forms.Button()
        Me.ReadOut0 = New System.Windows.Forms.Button()
        Me.ReadOut1 = New System.Windows.Forms.Button()
        Me.ReadOut2 = New System.Windows.Forms.Button()
        Me.ReadOut3 = New System.Windows.Forms.Button()
        Me.ReadOut4 = New System.Windows.Forms.Button()
        Me.ReadOut5 = New System.Windows.Forms.Button()
        Me.ReadOut6 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TextBox6_playlist_CH1
        '
        Me.TextBox6_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox6_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6_playlist_CH1.Location = New System.Drawing.Point(220, 743)
        Me.TextBox6_playlist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6_playlist_CH1.Name = "TextBox6_playlist_CH1"
        Me.TextBox6_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox6_playlist_CH1.TabIndex = 330
        Me.TextBox6_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox6_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox6_playlist_CH0
        '
        Me.TextBox6_playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox6_playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6_playlist_CH0.Location = New System.Drawing.Point(220, 717)
        Me.TextBox6_playlist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox6_playlist_CH0.Name = "TextBox6_playlist_CH0"
        Me.TextBox6_playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox6_playlist_CH0.TabIndex = 329
        Me.TextBox6_playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox6_playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label15.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(74, 746)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 22)
        Me.Label15.TabIndex = 328
        Me.Label15.Text = "♪ Playlist CH1"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label48.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(74, 717)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(128, 22)
        Me.Label48.TabIndex = 327
        Me.Label48.Text = "☺ Playlist CH0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label49.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(102, 686)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(101, 22)
        Me.Label49.TabIndex = 326
        Me.Label49.Text = "SoundROM"
        '
        'TextBox5_playlist_CH1
        '
        Me.TextBox5_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5_playlist_CH1.Location = New System.Drawing.Point(220, 634)
        Me.TextBox5_playlist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5_playlist_CH1.Name = "TextBox5_playlist_CH1"
        Me.TextBox5_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox5_playlist_CH1.TabIndex = 325
        Me.TextBox5_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox5_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox4_playlist_CH1
        '
        Me.TextBox4_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4_playlist_CH1.Location = New System.Drawing.Point(220, 525)
        Me.TextBox4_playlist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4_playlist_CH1.Name = "TextBox4_playlist_CH1"
        Me.TextBox4_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox4_playlist_CH1.TabIndex = 323
        Me.TextBox4_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox4_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox5_playlist_CH0
        '
        Me.TextBox5_playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox5_playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5_playlist_CH0.Location = New System.Drawing.Point(220, 608)
        Me.TextBox5_playlist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox5_playlist_CH0.Name = "TextBox5_playlist_CH0"
        Me.TextBox5_playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox5_playlist_CH0.TabIndex = 324
        Me.TextBox5_playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox5_playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'TextBox3_playlist_CH1
        '
        Me.TextBox3_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3_playlist_CH1.Location = New System.Drawing.Point(220, 415)
        Me.TextBox3_playlist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3_playlist_CH1.Name = "TextBox3_playlist_CH1"
        Me.TextBox3_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox3_playlist_CH1.TabIndex = 317
        Me.TextBox3_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox3_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox4_playlist_CH0
        '
        Me.TextBox4_playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox4_playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4_playlist_CH0.Location = New System.Drawing.Point(220, 499)
        Me.TextBox4_playlist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox4_playlist_CH0.Name = "TextBox4_playlist_CH0"
        Me.TextBox4_playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox4_playlist_CH0.TabIndex = 322
        Me.TextBox4_playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox4_playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'TextBox3_playlist_CH0
        '
        Me.TextBox3_playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox3_playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3_playlist_CH0.Location = New System.Drawing.Point(220, 389)
        Me.TextBox3_playlist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3_playlist_CH0.Name = "TextBox3_playlist_CH0"
        Me.TextBox3_playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox3_playlist_CH0.TabIndex = 314
        Me.TextBox3_playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox3_playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label11.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(74, 635)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 22)
        Me.Label11.TabIndex = 321
        Me.Label11.Text = "♪ Playlist CH1"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label46.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(74, 607)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(128, 22)
        Me.Label46.TabIndex = 320
        Me.Label46.Text = "☺ Playlist CH0"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label47.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(102, 576)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(101, 22)
        Me.Label47.TabIndex = 319
        Me.Label47.Text = "SoundROM"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label13.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(74, 524)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 22)
        Me.Label13.TabIndex = 318
        Me.Label13.Text = "♪ Playlist CH1"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label44.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(74, 496)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(128, 22)
        Me.Label44.TabIndex = 316
        Me.Label44.Text = "☺ Playlist CH0"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label45.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(102, 465)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(101, 22)
        Me.Label45.TabIndex = 315
        Me.Label45.Text = "SoundROM"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label7.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(74, 417)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 22)
        Me.Label7.TabIndex = 313
        Me.Label7.Text = "♪ Playlist CH1"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label36.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(74, 389)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(128, 22)
        Me.Label36.TabIndex = 312
        Me.Label36.Text = "☺ Playlist CH0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label37.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(102, 358)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(101, 22)
        Me.Label37.TabIndex = 311
        Me.Label37.Text = "SoundROM"
        '
        'TextBox2_playlist_CH1
        '
        Me.TextBox2_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2_playlist_CH1.Location = New System.Drawing.Point(220, 306)
        Me.TextBox2_playlist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2_playlist_CH1.Name = "TextBox2_playlist_CH1"
        Me.TextBox2_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox2_playlist_CH1.TabIndex = 309
        Me.TextBox2_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox2_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox2_playlist_CH0
        '
        Me.TextBox2_playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2_playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2_playlist_CH0.Location = New System.Drawing.Point(220, 280)
        Me.TextBox2_playlist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2_playlist_CH0.Name = "TextBox2_playlist_CH0"
        Me.TextBox2_playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox2_playlist_CH0.TabIndex = 308
        Me.TextBox2_playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox2_playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'TextBox0_playlist_CH1
        '
        Me.TextBox0_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox0_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0_playlist_CH1.Location = New System.Drawing.Point(220, 88)
        Me.TextBox0_playlist_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox0_playlist_CH1.Name = "TextBox0_playlist_CH1"
        Me.TextBox0_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox0_playlist_CH1.TabIndex = 305
        Me.TextBox0_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox0_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox0_Playlist_CH0
        '
        Me.TextBox0_Playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox0_Playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0_Playlist_CH0.Location = New System.Drawing.Point(220, 62)
        Me.TextBox0_Playlist_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox0_Playlist_CH0.Name = "TextBox0_Playlist_CH0"
        Me.TextBox0_Playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox0_Playlist_CH0.TabIndex = 304
        Me.TextBox0_Playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox0_Playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'TextBox1_playlist_CH1
        '
        Me.TextBox1_playlist_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1_playlist_CH1.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1_playlist_CH1.Location = New System.Drawing.Point(220, 197)
        Me.TextBox1_playlist_CH1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1_playlist_CH1.Name = "TextBox1_playlist_CH1"
        Me.TextBox1_playlist_CH1.Size = New System.Drawing.Size(246, 24)
        Me.TextBox1_playlist_CH1.TabIndex = 303
        Me.TextBox1_playlist_CH1.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox1_playlist_CH1, "(CH1) Preinstall Demo plays in this order by pushing SW5 button")
        '
        'TextBox1_playlist_CH0
        '
        Me.TextBox1_playlist_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox1_playlist_CH0.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1_playlist_CH0.Location = New System.Drawing.Point(220, 171)
        Me.TextBox1_playlist_CH0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1_playlist_CH0.Name = "TextBox1_playlist_CH0"
        Me.TextBox1_playlist_CH0.Size = New System.Drawing.Size(246, 24)
        Me.TextBox1_playlist_CH0.TabIndex = 302
        Me.TextBox1_playlist_CH0.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox1_playlist_CH0, "(CH0) Preinstall Demo plays in this order by pushing SW4 button")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label9.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(74, 308)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 22)
        Me.Label9.TabIndex = 310
        Me.Label9.Text = "♪ Playlist CH1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label42.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(74, 280)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(128, 22)
        Me.Label42.TabIndex = 307
        Me.Label42.Text = "☺ Playlist CH0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label43.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(102, 249)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(101, 22)
        Me.Label43.TabIndex = 306
        Me.Label43.Text = "SoundROM"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(74, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 22)
        Me.Label5.TabIndex = 301
        Me.Label5.Text = "♪ Playlist CH1"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label40.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(74, 171)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(128, 22)
        Me.Label40.TabIndex = 300
        Me.Label40.Text = "☺ Playlist CH0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label41.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(102, 140)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 22)
        Me.Label41.TabIndex = 299
        Me.Label41.Text = "SoundROM"
        '
        'Button0_SetPlaylist
        '
        Me.Button0_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button0_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button0_SetPlaylist.Image = CType(resources.GetObject("Button0_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button0_SetPlaylist.Location = New System.Drawing.Point(923, 70)
        Me.Button0_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button0_SetPlaylist.Name = "Button0_SetPlaylist"
        Me.Button0_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button0_SetPlaylist.TabIndex = 298
        Me.ToolTip1.SetToolTip(Me.Button0_SetPlaylist, "Open Playlist setting window")
        Me.Button0_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Button0_SavePath
        '
        Me.Button0_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button0_SavePath.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button0_SavePath.Image = CType(resources.GetObject("Button0_SavePath.Image"), System.Drawing.Image)
        Me.Button0_SavePath.Location = New System.Drawing.Point(971, 22)
        Me.Button0_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button0_SavePath.Name = "Button0_SavePath"
        Me.Button0_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button0_SavePath.TabIndex = 268
        Me.ToolTip1.SetToolTip(Me.Button0_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button0_SavePath.UseVisualStyleBackColor = False
        '
        'Button0_WriteROM
        '
        Me.Button0_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button0_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button0_WriteROM.Image = CType(resources.GetObject("Button0_WriteROM.Image"), System.Drawing.Image)
        Me.Button0_WriteROM.Location = New System.Drawing.Point(1067, 26)
        Me.Button0_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button0_WriteROM.Name = "Button0_WriteROM"
        Me.Button0_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button0_WriteROM.TabIndex = 275
        Me.ToolTip1.SetToolTip(Me.Button0_WriteROM, "Write to Evaluation Board")
        Me.Button0_WriteROM.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label38.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(74, 90)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(130, 22)
        Me.Label38.TabIndex = 297
        Me.Label38.Text = "♪ Playlist CH1"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label39.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(74, 62)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(128, 22)
        Me.Label39.TabIndex = 296
        Me.Label39.Text = "☺ Playlist CH0"
        '
        'Button5_SavePath
        '
        Me.Button5_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button5_SavePath.Image = CType(resources.GetObject("Button5_SavePath.Image"), System.Drawing.Image)
        Me.Button5_SavePath.Location = New System.Drawing.Point(971, 569)
        Me.Button5_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5_SavePath.Name = "Button5_SavePath"
        Me.Button5_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button5_SavePath.TabIndex = 287
        Me.ToolTip1.SetToolTip(Me.Button5_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button5_SavePath.UseVisualStyleBackColor = False
        '
        'Button4_SavePath
        '
        Me.Button4_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4_SavePath.Image = CType(resources.GetObject("Button4_SavePath.Image"), System.Drawing.Image)
        Me.Button4_SavePath.Location = New System.Drawing.Point(971, 459)
        Me.Button4_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4_SavePath.Name = "Button4_SavePath"
        Me.Button4_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button4_SavePath.TabIndex = 286
        Me.ToolTip1.SetToolTip(Me.Button4_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button4_SavePath.UseVisualStyleBackColor = False
        '
        'Button3_SavePath
        '
        Me.Button3_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3_SavePath.Image = CType(resources.GetObject("Button3_SavePath.Image"), System.Drawing.Image)
        Me.Button3_SavePath.Location = New System.Drawing.Point(971, 350)
        Me.Button3_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3_SavePath.Name = "Button3_SavePath"
        Me.Button3_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button3_SavePath.TabIndex = 285
        Me.ToolTip1.SetToolTip(Me.Button3_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button3_SavePath.UseVisualStyleBackColor = False
        '
        'Button2_SavePath
        '
        Me.Button2_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2_SavePath.Image = CType(resources.GetObject("Button2_SavePath.Image"), System.Drawing.Image)
        Me.Button2_SavePath.Location = New System.Drawing.Point(971, 240)
        Me.Button2_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2_SavePath.Name = "Button2_SavePath"
        Me.Button2_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button2_SavePath.TabIndex = 284
        Me.ToolTip1.SetToolTip(Me.Button2_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button2_SavePath.UseVisualStyleBackColor = False
        '
        'Button1_SavePath
        '
        Me.Button1_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1_SavePath.Image = CType(resources.GetObject("Button1_SavePath.Image"), System.Drawing.Image)
        Me.Button1_SavePath.Location = New System.Drawing.Point(971, 132)
        Me.Button1_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1_SavePath.Name = "Button1_SavePath"
        Me.Button1_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button1_SavePath.TabIndex = 283
        Me.ToolTip1.SetToolTip(Me.Button1_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button1_SavePath.UseVisualStyleBackColor = False
        '
        'ComboBox6_path
        '
        Me.ComboBox6_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox6_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox6_path.FormattingEnabled = True
        Me.ComboBox6_path.Location = New System.Drawing.Point(220, 682)
        Me.ComboBox6_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox6_path.Name = "ComboBox6_path"
        Me.ComboBox6_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox6_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox6_path.TabIndex = 282
        Me.ToolTip1.SetToolTip(Me.ComboBox6_path, "SoundROM to write to the evaluation board ")
        '
        'ComboBox5_path
        '
        Me.ComboBox5_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox5_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox5_path.FormattingEnabled = True
        Me.ComboBox5_path.Location = New System.Drawing.Point(220, 573)
        Me.ComboBox5_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox5_path.Name = "ComboBox5_path"
        Me.ComboBox5_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox5_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox5_path.TabIndex = 281
        Me.ToolTip1.SetToolTip(Me.ComboBox5_path, "SoundROM to write to the evaluation board ")
        '
        'ComboBox4_path
        '
        Me.ComboBox4_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox4_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox4_path.FormattingEnabled = True
        Me.ComboBox4_path.Location = New System.Drawing.Point(220, 464)
        Me.ComboBox4_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox4_path.Name = "ComboBox4_path"
        Me.ComboBox4_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox4_path.TabIndex = 280
        Me.ToolTip1.SetToolTip(Me.ComboBox4_path, "SoundROM to write to the evaluation board ")
        '
        'ComboBox3_path
        '
        Me.ComboBox3_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox3_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox3_path.FormattingEnabled = True
        Me.ComboBox3_path.Location = New System.Drawing.Point(220, 355)
        Me.ComboBox3_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox3_path.Name = "ComboBox3_path"
        Me.ComboBox3_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox3_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox3_path.TabIndex = 279
        Me.ToolTip1.SetToolTip(Me.ComboBox3_path, "SoundROM to write to the evaluation board ")
        '
        'ComboBox2_path
        '
        Me.ComboBox2_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox2_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox2_path.FormattingEnabled = True
        Me.ComboBox2_path.Location = New System.Drawing.Point(219, 246)
        Me.ComboBox2_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox2_path.Name = "ComboBox2_path"
        Me.ComboBox2_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox2_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox2_path.TabIndex = 278
        Me.ToolTip1.SetToolTip(Me.ComboBox2_path, "SoundROM to write to the evaluation board ")
        '
        'ComboBox1_path
        '
        Me.ComboBox1_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox1_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox1_path.FormattingEnabled = True
        Me.ComboBox1_path.Location = New System.Drawing.Point(220, 137)
        Me.ComboBox1_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox1_path.Name = "ComboBox1_path"
        Me.ComboBox1_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox1_path.TabIndex = 277
        Me.ToolTip1.SetToolTip(Me.ComboBox1_path, "SoundROM to write to the evaluation board ")
        '
        'ComboBox0_path
        '
        Me.ComboBox0_path.BackColor = System.Drawing.Color.LightCyan
        Me.ComboBox0_path.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.ComboBox0_path.FormattingEnabled = True
        Me.ComboBox0_path.Location = New System.Drawing.Point(220, 28)
        Me.ComboBox0_path.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox0_path.Name = "ComboBox0_path"
        Me.ComboBox0_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox0_path.Size = New System.Drawing.Size(401, 25)
        Me.ComboBox0_path.TabIndex = 276
        Me.ToolTip1.SetToolTip(Me.ComboBox0_path, "SoundROM to write to the evaluation board ")
        '
        'Button6_WriteROM
        '
        Me.Button6_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6_WriteROM.Image = CType(resources.GetObject("Button6_WriteROM.Image"), System.Drawing.Image)
        Me.Button6_WriteROM.Location = New System.Drawing.Point(1067, 681)
        Me.Button6_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6_WriteROM.Name = "Button6_WriteROM"
        Me.Button6_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button6_WriteROM.TabIndex = 274
        Me.ToolTip1.SetToolTip(Me.Button6_WriteROM, "Write to Evaluation Board")
        Me.Button6_WriteROM.UseVisualStyleBackColor = False
        '
        'Button5_WriteROM
        '
        Me.Button5_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button5_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5_WriteROM.Image = CType(resources.GetObject("Button5_WriteROM.Image"), System.Drawing.Image)
        Me.Button5_WriteROM.Location = New System.Drawing.Point(1067, 572)
        Me.Button5_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5_WriteROM.Name = "Button5_WriteROM"
        Me.Button5_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button5_WriteROM.TabIndex = 273
        Me.ToolTip1.SetToolTip(Me.Button5_WriteROM, "Write to Evaluation Board")
        Me.Button5_WriteROM.UseVisualStyleBackColor = False
        '
        'Button4_WriteROM
        '
        Me.Button4_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4_WriteROM.Image = CType(resources.GetObject("Button4_WriteROM.Image"), System.Drawing.Image)
        Me.Button4_WriteROM.Location = New System.Drawing.Point(1067, 463)
        Me.Button4_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4_WriteROM.Name = "Button4_WriteROM"
        Me.Button4_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button4_WriteROM.TabIndex = 272
        Me.ToolTip1.SetToolTip(Me.Button4_WriteROM, "Write to Evaluation Board")
        Me.Button4_WriteROM.UseVisualStyleBackColor = False
        '
        'Button3_WriteROM
        '
        Me.Button3_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3_WriteROM.Image = CType(resources.GetObject("Button3_WriteROM.Image"), System.Drawing.Image)
        Me.Button3_WriteROM.Location = New System.Drawing.Point(1067, 353)
        Me.Button3_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3_WriteROM.Name = "Button3_WriteROM"
        Me.Button3_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button3_WriteROM.TabIndex = 271
        Me.ToolTip1.SetToolTip(Me.Button3_WriteROM, "Write to Evaluation Board")
        Me.Button3_WriteROM.UseVisualStyleBackColor = False
        '
        'Button2_WriteROM
        '
        Me.Button2_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2_WriteROM.Image = CType(resources.GetObject("Button2_WriteROM.Image"), System.Drawing.Image)
        Me.Button2_WriteROM.Location = New System.Drawing.Point(1067, 244)
        Me.Button2_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2_WriteROM.Name = "Button2_WriteROM"
        Me.Button2_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button2_WriteROM.TabIndex = 270
        Me.ToolTip1.SetToolTip(Me.Button2_WriteROM, "Write to Evaluation Board")
        Me.Button2_WriteROM.UseVisualStyleBackColor = False
        '
        'Button1_WriteROM
        '
        Me.Button1_WriteROM.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1_WriteROM.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1_WriteROM.Image = CType(resources.GetObject("Button1_WriteROM.Image"), System.Drawing.Image)
        Me.Button1_WriteROM.Location = New System.Drawing.Point(1067, 136)
        Me.Button1_WriteROM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1_WriteROM.Name = "Button1_WriteROM"
        Me.Button1_WriteROM.Size = New System.Drawing.Size(84, 84)
        Me.Button1_WriteROM.TabIndex = 269
        Me.ToolTip1.SetToolTip(Me.Button1_WriteROM, "Write to Evaluation Board")
        Me.Button1_WriteROM.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 672)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(87, 25)
        Me.Label16.TabIndex = 267
        Me.Label16.Text = "Demo6"
        '
        'Button6_SearchPath
        '
        Me.Button6_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6_SearchPath.Image = CType(resources.GetObject("Button6_SearchPath.Image"), System.Drawing.Image)
        Me.Button6_SearchPath.Location = New System.Drawing.Point(923, 677)
        Me.Button6_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6_SearchPath.Name = "Button6_SearchPath"
        Me.Button6_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button6_SearchPath.TabIndex = 266
        Me.ToolTip1.SetToolTip(Me.Button6_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button6_SearchPath.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label12.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 563)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 25)
        Me.Label12.TabIndex = 265
        Me.Label12.Text = "Demo5"
        '
        'Button5_SearchPath
        '
        Me.Button5_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button5_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5_SearchPath.Image = CType(resources.GetObject("Button5_SearchPath.Image"), System.Drawing.Image)
        Me.Button5_SearchPath.Location = New System.Drawing.Point(923, 569)
        Me.Button5_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5_SearchPath.Name = "Button5_SearchPath"
        Me.Button5_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button5_SearchPath.TabIndex = 264
        Me.ToolTip1.SetToolTip(Me.Button5_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button5_SearchPath.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label14.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 455)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 25)
        Me.Label14.TabIndex = 263
        Me.Label14.Text = "Demo4"
        '
        'Button4_SearchPath
        '
        Me.Button4_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4_SearchPath.Image = CType(resources.GetObject("Button4_SearchPath.Image"), System.Drawing.Image)
        Me.Button4_SearchPath.Location = New System.Drawing.Point(923, 459)
        Me.Button4_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4_SearchPath.Name = "Button4_SearchPath"
        Me.Button4_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button4_SearchPath.TabIndex = 262
        Me.ToolTip1.SetToolTip(Me.Button4_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button4_SearchPath.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 345)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 25)
        Me.Label8.TabIndex = 261
        Me.Label8.Text = "Demo3"
        '
        'Button3_SearchPath
        '
        Me.Button3_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3_SearchPath.Image = CType(resources.GetObject("Button3_SearchPath.Image"), System.Drawing.Image)
        Me.Button3_SearchPath.Location = New System.Drawing.Point(923, 350)
        Me.Button3_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3_SearchPath.Name = "Button3_SearchPath"
        Me.Button3_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button3_SearchPath.TabIndex = 260
        Me.ToolTip1.SetToolTip(Me.Button3_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button3_SearchPath.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label10.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 236)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 25)
        Me.Label10.TabIndex = 259
        Me.Label10.Text = "Demo2"
        '
        'Button2_SearchPath
        '
        Me.Button2_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2_SearchPath.Image = CType(resources.GetObject("Button2_SearchPath.Image"), System.Drawing.Image)
        Me.Button2_SearchPath.Location = New System.Drawing.Point(923, 240)
        Me.Button2_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2_SearchPath.Name = "Button2_SearchPath"
        Me.Button2_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button2_SearchPath.TabIndex = 258
        Me.ToolTip1.SetToolTip(Me.Button2_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button2_SearchPath.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 25)
        Me.Label6.TabIndex = 257
        Me.Label6.Text = "Demo1"
        '
        'Button1_SearchPath
        '
        Me.Button1_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1_SearchPath.Image = CType(resources.GetObject("Button1_SearchPath.Image"), System.Drawing.Image)
        Me.Button1_SearchPath.Location = New System.Drawing.Point(923, 132)
        Me.Button1_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1_SearchPath.Name = "Button1_SearchPath"
        Me.Button1_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button1_SearchPath.TabIndex = 256
        Me.ToolTip1.SetToolTip(Me.Button1_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button1_SearchPath.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(102, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 22)
        Me.Label1.TabIndex = 254
        Me.Label1.Text = "SoundROM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 25)
        Me.Label2.TabIndex = 255
        Me.Label2.Text = "Demo0"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(30, 20)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(1127, 100)
        Me.Button1.TabIndex = 289
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(30, 129)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(1127, 100)
        Me.Button2.TabIndex = 290
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3.Enabled = False
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(30, 238)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(1127, 100)
        Me.Button3.TabIndex = 291
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4.Enabled = False
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(30, 347)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(1127, 100)
        Me.Button4.TabIndex = 292
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(30, 456)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(1127, 100)
        Me.Button5.TabIndex = 293
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(30, 565)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(1127, 100)
        Me.Button6.TabIndex = 294
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button7.Enabled = False
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(30, 674)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(1127, 100)
        Me.Button7.TabIndex = 295
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button1_SetPlaylist
        '
        Me.Button1_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1_SetPlaylist.Image = CType(resources.GetObject("Button1_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button1_SetPlaylist.Location = New System.Drawing.Point(923, 179)
        Me.Button1_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1_SetPlaylist.Name = "Button1_SetPlaylist"
        Me.Button1_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button1_SetPlaylist.TabIndex = 331
        Me.ToolTip1.SetToolTip(Me.Button1_SetPlaylist, "Open Playlist setting window")
        Me.Button1_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Button3_SetPlaylist
        '
        Me.Button3_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button3_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3_SetPlaylist.Image = CType(resources.GetObject("Button3_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button3_SetPlaylist.Location = New System.Drawing.Point(923, 397)
        Me.Button3_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3_SetPlaylist.Name = "Button3_SetPlaylist"
        Me.Button3_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button3_SetPlaylist.TabIndex = 332
        Me.ToolTip1.SetToolTip(Me.Button3_SetPlaylist, "Open Playlist setting window")
        Me.Button3_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Button2_SetPlaylist
        '
        Me.Button2_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2_SetPlaylist.Image = CType(resources.GetObject("Button2_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button2_SetPlaylist.Location = New System.Drawing.Point(923, 288)
        Me.Button2_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2_SetPlaylist.Name = "Button2_SetPlaylist"
        Me.Button2_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button2_SetPlaylist.TabIndex = 333
        Me.ToolTip1.SetToolTip(Me.Button2_SetPlaylist, "Open Playlist setting window")
        Me.Button2_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Button4_SetPlaylist
        '
        Me.Button4_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button4_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4_SetPlaylist.Image = CType(resources.GetObject("Button4_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button4_SetPlaylist.Location = New System.Drawing.Point(923, 506)
        Me.Button4_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4_SetPlaylist.Name = "Button4_SetPlaylist"
        Me.Button4_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button4_SetPlaylist.TabIndex = 334
        Me.ToolTip1.SetToolTip(Me.Button4_SetPlaylist, "Open Playlist setting window")
        Me.Button4_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Button5_SetPlaylist
        '
        Me.Button5_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button5_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5_SetPlaylist.Image = CType(resources.GetObject("Button5_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button5_SetPlaylist.Location = New System.Drawing.Point(923, 616)
        Me.Button5_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5_SetPlaylist.Name = "Button5_SetPlaylist"
        Me.Button5_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button5_SetPlaylist.TabIndex = 335
        Me.ToolTip1.SetToolTip(Me.Button5_SetPlaylist, "Open Playlist setting window")
        Me.Button5_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Button6_SetPlaylist
        '
        Me.Button6_SetPlaylist.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6_SetPlaylist.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6_SetPlaylist.Image = CType(resources.GetObject("Button6_SetPlaylist.Image"), System.Drawing.Image)
        Me.Button6_SetPlaylist.Location = New System.Drawing.Point(923, 725)
        Me.Button6_SetPlaylist.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6_SetPlaylist.Name = "Button6_SetPlaylist"
        Me.Button6_SetPlaylist.Size = New System.Drawing.Size(48, 48)
        Me.Button6_SetPlaylist.TabIndex = 336
        Me.ToolTip1.SetToolTip(Me.Button6_SetPlaylist, "Open Playlist setting window")
        Me.Button6_SetPlaylist.UseVisualStyleBackColor = False
        '
        'Cancel_path
        '
        Me.Cancel_path.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Cancel_path.Font = New System.Drawing.Font("Meiryo UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cancel_path.Location = New System.Drawing.Point(1019, 783)
        Me.Cancel_path.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Cancel_path.Name = "Cancel_path"
        Me.Cancel_path.Size = New System.Drawing.Size(139, 30)
        Me.Cancel_path.TabIndex = 337
        Me.Cancel_path.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.Cancel_path, "Close this tool")
        Me.Cancel_path.UseVisualStyleBackColor = False
        '
        'Button0_SearchPath
        '
        Me.Button0_SearchPath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button0_SearchPath.Font = New System.Drawing.Font("Meiryo UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button0_SearchPath.Image = CType(resources.GetObject("Button0_SearchPath.Image"), System.Drawing.Image)
        Me.Button0_SearchPath.Location = New System.Drawing.Point(923, 22)
        Me.Button0_SearchPath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button0_SearchPath.Name = "Button0_SearchPath"
        Me.Button0_SearchPath.Size = New System.Drawing.Size(48, 48)
        Me.Button0_SearchPath.TabIndex = 338
        Me.ToolTip1.SetToolTip(Me.Button0_SearchPath, "Search/Set own ESPER2 output SoundROM")
        Me.Button0_SearchPath.UseVisualStyleBackColor = False
        '
        'Button6_SavePath
        '
        Me.Button6_SavePath.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6_SavePath.Image = CType(resources.GetObject("Button6_SavePath.Image"), System.Drawing.Image)
        Me.Button6_SavePath.Location = New System.Drawing.Point(971, 677)
        Me.Button6_SavePath.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6_SavePath.Name = "Button6_SavePath"
        Me.Button6_SavePath.Size = New System.Drawing.Size(48, 48)
        Me.Button6_SavePath.TabIndex = 288
        Me.ToolTip1.SetToolTip(Me.Button6_SavePath, "Save SoundROM Path, Playlist, Volume")
        Me.Button6_SavePath.UseVisualStyleBackColor = False
        '
        'Button0_Setting
        '
        Me.Button0_Setting.Image = CType(resources.GetObject("Button0_Setting.Image"), System.Drawing.Image)
        Me.Button0_Setting.Location = New System.Drawing.Point(971, 70)
        Me.Button0_Setting.Name = "Button0_Setting"
        Me.Button0_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button0_Setting.TabIndex = 339
        Me.ToolTip1.SetToolTip(Me.Button0_Setting, "Open Mode setting wiindow")
        Me.Button0_Setting.UseVisualStyleBackColor = True
        '
        'Button1_Setting
        '
        Me.Button1_Setting.Image = CType(resources.GetObject("Button1_Setting.Image"), System.Drawing.Image)
        Me.Button1_Setting.Location = New System.Drawing.Point(971, 179)
        Me.Button1_Setting.Name = "Button1_Setting"
        Me.Button1_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button1_Setting.TabIndex = 340
        Me.ToolTip1.SetToolTip(Me.Button1_Setting, "Open Mode setting wiindow")
        Me.Button1_Setting.UseVisualStyleBackColor = True
        '
        'Button2_Setting
        '
        Me.Button2_Setting.Image = CType(resources.GetObject("Button2_Setting.Image"), System.Drawing.Image)
        Me.Button2_Setting.Location = New System.Drawing.Point(971, 288)
        Me.Button2_Setting.Name = "Button2_Setting"
        Me.Button2_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button2_Setting.TabIndex = 341
        Me.ToolTip1.SetToolTip(Me.Button2_Setting, "Open Mode setting wiindow")
        Me.Button2_Setting.UseVisualStyleBackColor = True
        '
        'Button3_Setting
        '
        Me.Button3_Setting.Image = CType(resources.GetObject("Button3_Setting.Image"), System.Drawing.Image)
        Me.Button3_Setting.Location = New System.Drawing.Point(971, 397)
        Me.Button3_Setting.Name = "Button3_Setting"
        Me.Button3_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button3_Setting.TabIndex = 342
        Me.ToolTip1.SetToolTip(Me.Button3_Setting, "Open Mode setting wiindow")
        Me.Button3_Setting.UseVisualStyleBackColor = True
        '
        'Button4_Setting
        '
        Me.Button4_Setting.Image = CType(resources.GetObject("Button4_Setting.Image"), System.Drawing.Image)
        Me.Button4_Setting.Location = New System.Drawing.Point(971, 506)
        Me.Button4_Setting.Name = "Button4_Setting"
        Me.Button4_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button4_Setting.TabIndex = 343
        Me.ToolTip1.SetToolTip(Me.Button4_Setting, "Open Mode setting wiindow")
        Me.Button4_Setting.UseVisualStyleBackColor = True
        '
        'Button5_Setting
        '
        Me.Button5_Setting.Image = CType(resources.GetObject("Button5_Setting.Image"), System.Drawing.Image)
        Me.Button5_Setting.Location = New System.Drawing.Point(971, 616)
        Me.Button5_Setting.Name = "Button5_Setting"
        Me.Button5_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button5_Setting.TabIndex = 344
        Me.ToolTip1.SetToolTip(Me.Button5_Setting, "Open Mode setting wiindow")
        Me.Button5_Setting.UseVisualStyleBackColor = True
        '
        'Button6_Setting
        '
        Me.Button6_Setting.Image = CType(resources.GetObject("Button6_Setting.Image"), System.Drawing.Image)
        Me.Button6_Setting.Location = New System.Drawing.Point(971, 725)
        Me.Button6_Setting.Name = "Button6_Setting"
        Me.Button6_Setting.Size = New System.Drawing.Size(48, 48)
        Me.Button6_Setting.TabIndex = 345
        Me.ToolTip1.SetToolTip(Me.Button6_Setting, "Open Mode setting wiindow")
        Me.Button6_Setting.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label3.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(626, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 18)
        Me.Label3.TabIndex = 368
        Me.Label3.Text = "Sentences"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(626, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 18)
        Me.Label4.TabIndex = 367
        Me.Label4.Text = "Phrases"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label17.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(626, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 18)
        Me.Label17.TabIndex = 366
        Me.Label17.Text = "SoundROM Size"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label18.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(626, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 18)
        Me.Label18.TabIndex = 365
        Me.Label18.Text = "Time Stamp"
        '
        'TextBox0_Sentences
        '
        Me.TextBox0_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox0_Sentences.Location = New System.Drawing.Point(746, 69)
        Me.TextBox0_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox0_Sentences.Name = "TextBox0_Sentences"
        Me.TextBox0_Sentences.ReadOnly = True
        Me.TextBox0_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox0_Sentences.TabIndex = 372
        Me.TextBox0_Sentences.Text = "       "
        '
        'TextBox0_Phrases
        '
        Me.TextBox0_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox0_Phrases.Location = New System.Drawing.Point(746, 91)
        Me.TextBox0_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox0_Phrases.Name = "TextBox0_Phrases"
        Me.TextBox0_Phrases.ReadOnly = True
        Me.TextBox0_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox0_Phrases.TabIndex = 371
        Me.TextBox0_Phrases.Text = "       "
        '
        'TextBox0_SoundROMSize
        '
        Me.TextBox0_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox0_SoundROMSize.Location = New System.Drawing.Point(746, 47)
        Me.TextBox0_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox0_SoundROMSize.Name = "TextBox0_SoundROMSize"
        Me.TextBox0_SoundROMSize.ReadOnly = True
        Me.TextBox0_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox0_SoundROMSize.TabIndex = 370
        Me.TextBox0_SoundROMSize.Text = "       "
        '
        'TextBox0_TimeStamp
        '
        Me.TextBox0_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox0_TimeStamp.Location = New System.Drawing.Point(746, 25)
        Me.TextBox0_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox0_TimeStamp.Name = "TextBox0_TimeStamp"
        Me.TextBox0_TimeStamp.ReadOnly = True
        Me.TextBox0_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox0_TimeStamp.TabIndex = 369
        Me.TextBox0_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox0_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Combobox0_SelectVol_CH0
        '
        Me.Combobox0_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox0_SelectVol_CH0.DropDownWidth = 90
        Me.Combobox0_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox0_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox0_SelectVol_CH0.Location = New System.Drawing.Point(536, 62)
        Me.Combobox0_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox0_SelectVol_CH0.Name = "Combobox0_SelectVol_CH0"
        Me.Combobox0_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox0_SelectVol_CH0.TabIndex = 438
        '
        'Combobox0_SelectVol_CH1
        '
        Me.Combobox0_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox0_SelectVol_CH1.DropDownWidth = 90
        Me.Combobox0_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox0_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox0_SelectVol_CH1.Location = New System.Drawing.Point(536, 90)
        Me.Combobox0_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox0_SelectVol_CH1.Name = "Combobox0_SelectVol_CH1"
        Me.Combobox0_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox0_SelectVol_CH1.TabIndex = 437
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label19.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(472, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 18)
        Me.Label19.TabIndex = 440
        Me.Label19.Text = "Vol CH0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label20.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(472, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 18)
        Me.Label20.TabIndex = 439
        Me.Label20.Text = "Vol CH1"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label21.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(472, 174)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 18)
        Me.Label21.TabIndex = 452
        Me.Label21.Text = "Vol CH0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label22.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(472, 201)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 18)
        Me.Label22.TabIndex = 451
        Me.Label22.Text = "Vol CH1"
        '
        'Combobox1_SelectVol_CH0
        '
        Me.Combobox1_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox1_SelectVol_CH0.DropDownWidth = 90
        Me.Combobox1_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox1_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox1_SelectVol_CH0.Location = New System.Drawing.Point(536, 171)
        Me.Combobox1_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox1_SelectVol_CH0.Name = "Combobox1_SelectVol_CH0"
        Me.Combobox1_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox1_SelectVol_CH0.TabIndex = 450
        '
        'Combobox1_SelectVol_CH1
        '
        Me.Combobox1_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox1_SelectVol_CH1.DropDownWidth = 90
        Me.Combobox1_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox1_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox1_SelectVol_CH1.Location = New System.Drawing.Point(536, 199)
        Me.Combobox1_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox1_SelectVol_CH1.Name = "Combobox1_SelectVol_CH1"
        Me.Combobox1_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox1_SelectVol_CH1.TabIndex = 449
        '
        'TextBox1_Sentences
        '
        Me.TextBox1_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox1_Sentences.Location = New System.Drawing.Point(746, 178)
        Me.TextBox1_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1_Sentences.Name = "TextBox1_Sentences"
        Me.TextBox1_Sentences.ReadOnly = True
        Me.TextBox1_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox1_Sentences.TabIndex = 448
        Me.TextBox1_Sentences.Text = "       "
        '
        'TextBox1_Phrases
        '
        Me.TextBox1_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox1_Phrases.Location = New System.Drawing.Point(746, 200)
        Me.TextBox1_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1_Phrases.Name = "TextBox1_Phrases"
        Me.TextBox1_Phrases.ReadOnly = True
        Me.TextBox1_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox1_Phrases.TabIndex = 447
        Me.TextBox1_Phrases.Text = "       "
        '
        'TextBox1_SoundROMSize
        '
        Me.TextBox1_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox1_SoundROMSize.Location = New System.Drawing.Point(746, 156)
        Me.TextBox1_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1_SoundROMSize.Name = "TextBox1_SoundROMSize"
        Me.TextBox1_SoundROMSize.ReadOnly = True
        Me.TextBox1_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox1_SoundROMSize.TabIndex = 446
        Me.TextBox1_SoundROMSize.Text = "       "
        '
        'TextBox1_TimeStamp
        '
        Me.TextBox1_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox1_TimeStamp.Location = New System.Drawing.Point(746, 134)
        Me.TextBox1_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1_TimeStamp.Name = "TextBox1_TimeStamp"
        Me.TextBox1_TimeStamp.ReadOnly = True
        Me.TextBox1_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox1_TimeStamp.TabIndex = 445
        Me.TextBox1_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox1_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label23.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(626, 185)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(78, 18)
        Me.Label23.TabIndex = 444
        Me.Label23.Text = "Sentences"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label24.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(626, 207)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 18)
        Me.Label24.TabIndex = 443
        Me.Label24.Text = "Phrases"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label25.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(626, 163)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 18)
        Me.Label25.TabIndex = 442
        Me.Label25.Text = "SoundROM Size"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label26.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(626, 141)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 18)
        Me.Label26.TabIndex = 441
        Me.Label26.Text = "Time Stamp"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label27.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(472, 285)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(62, 18)
        Me.Label27.TabIndex = 464
        Me.Label27.Text = "Vol CH0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label28.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(472, 312)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(62, 18)
        Me.Label28.TabIndex = 463
        Me.Label28.Text = "Vol CH1"
        '
        'Combobox2_SelectVol_CH0
        '
        Me.Combobox2_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox2_SelectVol_CH0.DropDownWidth = 90
        Me.Combobox2_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox2_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox2_SelectVol_CH0.Location = New System.Drawing.Point(536, 282)
        Me.Combobox2_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox2_SelectVol_CH0.Name = "Combobox2_SelectVol_CH0"
        Me.Combobox2_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox2_SelectVol_CH0.TabIndex = 462
        '
        'Combobox2_SelectVol_CH1
        '
        Me.Combobox2_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox2_SelectVol_CH1.DropDownWidth = 90
        Me.Combobox2_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox2_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox2_SelectVol_CH1.Location = New System.Drawing.Point(536, 310)
        Me.Combobox2_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox2_SelectVol_CH1.Name = "Combobox2_SelectVol_CH1"
        Me.Combobox2_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox2_SelectVol_CH1.TabIndex = 461
        '
        'TextBox2_Sentences
        '
        Me.TextBox2_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox2_Sentences.Location = New System.Drawing.Point(746, 287)
        Me.TextBox2_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2_Sentences.Name = "TextBox2_Sentences"
        Me.TextBox2_Sentences.ReadOnly = True
        Me.TextBox2_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox2_Sentences.TabIndex = 460
        Me.TextBox2_Sentences.Text = "       "
        '
        'TextBox2_Phrases
        '
        Me.TextBox2_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox2_Phrases.Location = New System.Drawing.Point(746, 309)
        Me.TextBox2_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2_Phrases.Name = "TextBox2_Phrases"
        Me.TextBox2_Phrases.ReadOnly = True
        Me.TextBox2_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox2_Phrases.TabIndex = 459
        Me.TextBox2_Phrases.Text = "       "
        '
        'TextBox2_SoundROMSize
        '
        Me.TextBox2_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox2_SoundROMSize.Location = New System.Drawing.Point(746, 265)
        Me.TextBox2_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2_SoundROMSize.Name = "TextBox2_SoundROMSize"
        Me.TextBox2_SoundROMSize.ReadOnly = True
        Me.TextBox2_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox2_SoundROMSize.TabIndex = 458
        Me.TextBox2_SoundROMSize.Text = "       "
        '
        'TextBox2_TimeStamp
        '
        Me.TextBox2_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox2_TimeStamp.Location = New System.Drawing.Point(746, 243)
        Me.TextBox2_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2_TimeStamp.Name = "TextBox2_TimeStamp"
        Me.TextBox2_TimeStamp.ReadOnly = True
        Me.TextBox2_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox2_TimeStamp.TabIndex = 457
        Me.TextBox2_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox2_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label29.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(626, 295)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(78, 18)
        Me.Label29.TabIndex = 456
        Me.Label29.Text = "Sentences"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label30.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(626, 317)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 18)
        Me.Label30.TabIndex = 455
        Me.Label30.Text = "Phrases"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label31.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(626, 273)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(117, 18)
        Me.Label31.TabIndex = 454
        Me.Label31.Text = "SoundROM Size"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label32.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(626, 251)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 18)
        Me.Label32.TabIndex = 453
        Me.Label32.Text = "Time Stamp"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label33.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(472, 392)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 18)
        Me.Label33.TabIndex = 476
        Me.Label33.Text = "Vol CH0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label34.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(472, 419)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(62, 18)
        Me.Label34.TabIndex = 475
        Me.Label34.Text = "Vol CH1"
        '
        'Combobox3_SelectVol_CH0
        '
        Me.Combobox3_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox3_SelectVol_CH0.DropDownWidth = 90
        Me.Combobox3_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox3_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox3_SelectVol_CH0.Location = New System.Drawing.Point(536, 389)
        Me.Combobox3_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox3_SelectVol_CH0.Name = "Combobox3_SelectVol_CH0"
        Me.Combobox3_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox3_SelectVol_CH0.TabIndex = 474
        '
        'Combobox3_SelectVol_CH1
        '
        Me.Combobox3_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox3_SelectVol_CH1.DropDownWidth = 90
        Me.Combobox3_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox3_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox3_SelectVol_CH1.Location = New System.Drawing.Point(536, 417)
        Me.Combobox3_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox3_SelectVol_CH1.Name = "Combobox3_SelectVol_CH1"
        Me.Combobox3_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox3_SelectVol_CH1.TabIndex = 473
        '
        'TextBox3_Sentences
        '
        Me.TextBox3_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox3_Sentences.Location = New System.Drawing.Point(746, 396)
        Me.TextBox3_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3_Sentences.Name = "TextBox3_Sentences"
        Me.TextBox3_Sentences.ReadOnly = True
        Me.TextBox3_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox3_Sentences.TabIndex = 472
        Me.TextBox3_Sentences.Text = "       "
        '
        'TextBox3_Phrases
        '
        Me.TextBox3_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox3_Phrases.Location = New System.Drawing.Point(746, 418)
        Me.TextBox3_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3_Phrases.Name = "TextBox3_Phrases"
        Me.TextBox3_Phrases.ReadOnly = True
        Me.TextBox3_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox3_Phrases.TabIndex = 471
        Me.TextBox3_Phrases.Text = "       "
        '
        'TextBox3_SoundROMSize
        '
        Me.TextBox3_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox3_SoundROMSize.Location = New System.Drawing.Point(746, 374)
        Me.TextBox3_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3_SoundROMSize.Name = "TextBox3_SoundROMSize"
        Me.TextBox3_SoundROMSize.ReadOnly = True
        Me.TextBox3_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox3_SoundROMSize.TabIndex = 470
        Me.TextBox3_SoundROMSize.Text = "       "
        '
        'TextBox3_TimeStamp
        '
        Me.TextBox3_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox3_TimeStamp.Location = New System.Drawing.Point(746, 352)
        Me.TextBox3_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3_TimeStamp.Name = "TextBox3_TimeStamp"
        Me.TextBox3_TimeStamp.ReadOnly = True
        Me.TextBox3_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox3_TimeStamp.TabIndex = 469
        Me.TextBox3_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox3_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label35.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(626, 399)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 18)
        Me.Label35.TabIndex = 468
        Me.Label35.Text = "Sentences"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label50.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(626, 421)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(62, 18)
        Me.Label50.TabIndex = 467
        Me.Label50.Text = "Phrases"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label51.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(626, 377)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(117, 18)
        Me.Label51.TabIndex = 466
        Me.Label51.Text = "SoundROM Size"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label52.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(626, 355)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 18)
        Me.Label52.TabIndex = 465
        Me.Label52.Text = "Time Stamp"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label53.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(472, 501)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(62, 18)
        Me.Label53.TabIndex = 488
        Me.Label53.Text = "Vol CH0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label54.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(472, 528)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(62, 18)
        Me.Label54.TabIndex = 487
        Me.Label54.Text = "Vol CH1"
        '
        'Combobox4_SelectVol_CH0
        '
        Me.Combobox4_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox4_SelectVol_CH0.DropDownWidth = 90
        Me.Combobox4_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox4_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox4_SelectVol_CH0.Location = New System.Drawing.Point(536, 498)
        Me.Combobox4_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox4_SelectVol_CH0.Name = "Combobox4_SelectVol_CH0"
        Me.Combobox4_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox4_SelectVol_CH0.TabIndex = 486
        '
        'Combobox4_SelectVol_CH1
        '
        Me.Combobox4_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox4_SelectVol_CH1.DropDownWidth = 90
        Me.Combobox4_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox4_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox4_SelectVol_CH1.Location = New System.Drawing.Point(536, 526)
        Me.Combobox4_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox4_SelectVol_CH1.Name = "Combobox4_SelectVol_CH1"
        Me.Combobox4_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox4_SelectVol_CH1.TabIndex = 485
        '
        'TextBox4_Sentences
        '
        Me.TextBox4_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox4_Sentences.Location = New System.Drawing.Point(746, 505)
        Me.TextBox4_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4_Sentences.Name = "TextBox4_Sentences"
        Me.TextBox4_Sentences.ReadOnly = True
        Me.TextBox4_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox4_Sentences.TabIndex = 484
        Me.TextBox4_Sentences.Text = "       "
        '
        'TextBox4_Phrases
        '
        Me.TextBox4_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox4_Phrases.Location = New System.Drawing.Point(746, 527)
        Me.TextBox4_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4_Phrases.Name = "TextBox4_Phrases"
        Me.TextBox4_Phrases.ReadOnly = True
        Me.TextBox4_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox4_Phrases.TabIndex = 483
        Me.TextBox4_Phrases.Text = "       "
        '
        'TextBox4_SoundROMSize
        '
        Me.TextBox4_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox4_SoundROMSize.Location = New System.Drawing.Point(746, 483)
        Me.TextBox4_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4_SoundROMSize.Name = "TextBox4_SoundROMSize"
        Me.TextBox4_SoundROMSize.ReadOnly = True
        Me.TextBox4_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox4_SoundROMSize.TabIndex = 482
        Me.TextBox4_SoundROMSize.Text = "       "
        '
        'TextBox4_TimeStamp
        '
        Me.TextBox4_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox4_TimeStamp.Location = New System.Drawing.Point(746, 461)
        Me.TextBox4_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4_TimeStamp.Name = "TextBox4_TimeStamp"
        Me.TextBox4_TimeStamp.ReadOnly = True
        Me.TextBox4_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox4_TimeStamp.TabIndex = 481
        Me.TextBox4_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox4_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label55.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(626, 508)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(78, 18)
        Me.Label55.TabIndex = 480
        Me.Label55.Text = "Sentences"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label56.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(626, 530)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(62, 18)
        Me.Label56.TabIndex = 479
        Me.Label56.Text = "Phrases"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label57.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(626, 486)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(117, 18)
        Me.Label57.TabIndex = 478
        Me.Label57.Text = "SoundROM Size"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label58.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(626, 464)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 18)
        Me.Label58.TabIndex = 477
        Me.Label58.Text = "Time Stamp"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label59.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(472, 610)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(62, 18)
        Me.Label59.TabIndex = 500
        Me.Label59.Text = "Vol CH0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label60.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(472, 637)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(62, 18)
        Me.Label60.TabIndex = 499
        Me.Label60.Text = "Vol CH1"
        '
        'Combobox5_SelectVol_CH0
        '
        Me.Combobox5_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox5_SelectVol_CH0.DropDownWidth = 90
        Me.Combobox5_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox5_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox5_SelectVol_CH0.Location = New System.Drawing.Point(536, 607)
        Me.Combobox5_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox5_SelectVol_CH0.Name = "Combobox5_SelectVol_CH0"
        Me.Combobox5_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox5_SelectVol_CH0.TabIndex = 498
        '
        'Combobox5_SelectVol_CH1
        '
        Me.Combobox5_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox5_SelectVol_CH1.DropDownWidth = 90
        Me.Combobox5_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox5_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox5_SelectVol_CH1.Location = New System.Drawing.Point(536, 635)
        Me.Combobox5_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox5_SelectVol_CH1.Name = "Combobox5_SelectVol_CH1"
        Me.Combobox5_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox5_SelectVol_CH1.TabIndex = 497
        '
        'TextBox5_Sentences
        '
        Me.TextBox5_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox5_Sentences.Location = New System.Drawing.Point(746, 614)
        Me.TextBox5_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5_Sentences.Name = "TextBox5_Sentences"
        Me.TextBox5_Sentences.ReadOnly = True
        Me.TextBox5_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox5_Sentences.TabIndex = 496
        Me.TextBox5_Sentences.Text = "       "
        '
        'TextBox5_Phrases
        '
        Me.TextBox5_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox5_Phrases.Location = New System.Drawing.Point(746, 636)
        Me.TextBox5_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5_Phrases.Name = "TextBox5_Phrases"
        Me.TextBox5_Phrases.ReadOnly = True
        Me.TextBox5_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox5_Phrases.TabIndex = 495
        Me.TextBox5_Phrases.Text = "       "
        '
        'TextBox5_SoundROMSize
        '
        Me.TextBox5_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox5_SoundROMSize.Location = New System.Drawing.Point(746, 592)
        Me.TextBox5_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5_SoundROMSize.Name = "TextBox5_SoundROMSize"
        Me.TextBox5_SoundROMSize.ReadOnly = True
        Me.TextBox5_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox5_SoundROMSize.TabIndex = 494
        Me.TextBox5_SoundROMSize.Text = "       "
        '
        'TextBox5_TimeStamp
        '
        Me.TextBox5_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox5_TimeStamp.Location = New System.Drawing.Point(746, 570)
        Me.TextBox5_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5_TimeStamp.Name = "TextBox5_TimeStamp"
        Me.TextBox5_TimeStamp.ReadOnly = True
        Me.TextBox5_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox5_TimeStamp.TabIndex = 493
        Me.TextBox5_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox5_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label61.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(626, 617)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(78, 18)
        Me.Label61.TabIndex = 492
        Me.Label61.Text = "Sentences"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label62.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(626, 639)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(62, 18)
        Me.Label62.TabIndex = 491
        Me.Label62.Text = "Phrases"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label63.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(626, 595)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(117, 18)
        Me.Label63.TabIndex = 490
        Me.Label63.Text = "SoundROM Size"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label64.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(626, 573)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 18)
        Me.Label64.TabIndex = 489
        Me.Label64.Text = "Time Stamp"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label65.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(472, 719)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 18)
        Me.Label65.TabIndex = 512
        Me.Label65.Text = "Vol CH0"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label66.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(472, 746)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(62, 18)
        Me.Label66.TabIndex = 511
        Me.Label66.Text = "Vol CH1"
        '
        'Combobox6_SelectVol_CH0
        '
        Me.Combobox6_SelectVol_CH0.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox6_SelectVol_CH0.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox6_SelectVol_CH0.FormattingEnabled = True
        Me.Combobox6_SelectVol_CH0.Location = New System.Drawing.Point(536, 716)
        Me.Combobox6_SelectVol_CH0.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox6_SelectVol_CH0.Name = "Combobox6_SelectVol_CH0"
        Me.Combobox6_SelectVol_CH0.Size = New System.Drawing.Size(85, 24)
        Me.Combobox6_SelectVol_CH0.TabIndex = 510
        '
        'Combobox6_SelectVol_CH1
        '
        Me.Combobox6_SelectVol_CH1.BackColor = System.Drawing.Color.LightCyan
        Me.Combobox6_SelectVol_CH1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Combobox6_SelectVol_CH1.FormattingEnabled = True
        Me.Combobox6_SelectVol_CH1.Location = New System.Drawing.Point(536, 744)
        Me.Combobox6_SelectVol_CH1.Margin = New System.Windows.Forms.Padding(0)
        Me.Combobox6_SelectVol_CH1.Name = "Combobox6_SelectVol_CH1"
        Me.Combobox6_SelectVol_CH1.Size = New System.Drawing.Size(85, 24)
        Me.Combobox6_SelectVol_CH1.TabIndex = 509
        '
        'TextBox6_Sentences
        '
        Me.TextBox6_Sentences.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox6_Sentences.Location = New System.Drawing.Point(746, 723)
        Me.TextBox6_Sentences.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6_Sentences.Name = "TextBox6_Sentences"
        Me.TextBox6_Sentences.ReadOnly = True
        Me.TextBox6_Sentences.Size = New System.Drawing.Size(174, 24)
        Me.TextBox6_Sentences.TabIndex = 508
        Me.TextBox6_Sentences.Text = "       "
        '
        'TextBox6_Phrases
        '
        Me.TextBox6_Phrases.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox6_Phrases.Location = New System.Drawing.Point(746, 745)
        Me.TextBox6_Phrases.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6_Phrases.Name = "TextBox6_Phrases"
        Me.TextBox6_Phrases.ReadOnly = True
        Me.TextBox6_Phrases.Size = New System.Drawing.Size(174, 24)
        Me.TextBox6_Phrases.TabIndex = 507
        Me.TextBox6_Phrases.Text = "       "
        '
        'TextBox6_SoundROMSize
        '
        Me.TextBox6_SoundROMSize.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox6_SoundROMSize.Location = New System.Drawing.Point(746, 701)
        Me.TextBox6_SoundROMSize.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6_SoundROMSize.Name = "TextBox6_SoundROMSize"
        Me.TextBox6_SoundROMSize.ReadOnly = True
        Me.TextBox6_SoundROMSize.Size = New System.Drawing.Size(174, 24)
        Me.TextBox6_SoundROMSize.TabIndex = 506
        Me.TextBox6_SoundROMSize.Text = "       "
        '
        'TextBox6_TimeStamp
        '
        Me.TextBox6_TimeStamp.Font = New System.Drawing.Font("Meiryo UI", 8.0!)
        Me.TextBox6_TimeStamp.Location = New System.Drawing.Point(746, 679)
        Me.TextBox6_TimeStamp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6_TimeStamp.Name = "TextBox6_TimeStamp"
        Me.TextBox6_TimeStamp.ReadOnly = True
        Me.TextBox6_TimeStamp.Size = New System.Drawing.Size(174, 24)
        Me.TextBox6_TimeStamp.TabIndex = 505
        Me.TextBox6_TimeStamp.Text = "       "
        Me.ToolTip1.SetToolTip(Me.TextBox6_TimeStamp, "Time Stamp Info in SoundROM")
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label67.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(626, 726)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(78, 18)
        Me.Label67.TabIndex = 504
        Me.Label67.Text = "Sentences"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label68.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(626, 748)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(62, 18)
        Me.Label68.TabIndex = 503
        Me.Label68.Text = "Phrases"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label69.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(626, 704)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(117, 18)
        Me.Label69.TabIndex = 502
        Me.Label69.Text = "SoundROM Size"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label70.Font = New System.Drawing.Font("Meiryo UI", 8.0!, System.Drawing.FontStyle.Italic)
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(626, 682)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(90, 18)
        Me.Label70.TabIndex = 501
        Me.Label70.Text = "Time Stamp"
        '
        'BacktoDefault
        '
        Me.BacktoDefault.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BacktoDefault.Font = New System.Drawing.Font("Meiryo UI", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BacktoDefault.Location = New System.Drawing.Point(30, 783)
        Me.BacktoDefault.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BacktoDefault.Name = "BacktoDefault"
        Me.BacktoDefault.Size = New System.Drawing.Size(172, 30)
        Me.BacktoDefault.TabIndex = 521
        Me.BacktoDefault.Text = "Back to Initial"
        Me.ToolTip1.SetToolTip(Me.BacktoDefault, "some trouble is there, please click to return to initial")
        Me.BacktoDefault.UseVisualStyleBackColor = False
        '
        'ReadOut0
        '
        Me.ReadOut0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut0.Image = CType(resources.GetObject("ReadOut0.Image"), System.Drawing.Image)
        Me.ReadOut0.Location = New System.Drawing.Point(1019, 23)
        Me.ReadOut0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut0.Name = "ReadOut0"
        Me.ReadOut0.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut0.TabIndex = 522
        Me.ToolTip1.SetToolTip(Me.ReadOut0, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut0.UseVisualStyleBackColor = False
        '
        'ReadOut1
        '
        Me.ReadOut1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut1.Image = CType(resources.GetObject("ReadOut1.Image"), System.Drawing.Image)
        Me.ReadOut1.Location = New System.Drawing.Point(1019, 132)
        Me.ReadOut1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut1.Name = "ReadOut1"
        Me.ReadOut1.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut1.TabIndex = 523
        Me.ToolTip1.SetToolTip(Me.ReadOut1, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut1.UseVisualStyleBackColor = False
        '
        'ReadOut2
        '
        Me.ReadOut2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut2.Image = CType(resources.GetObject("ReadOut2.Image"), System.Drawing.Image)
        Me.ReadOut2.Location = New System.Drawing.Point(1019, 240)
        Me.ReadOut2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut2.Name = "ReadOut2"
        Me.ReadOut2.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut2.TabIndex = 524
        Me.ToolTip1.SetToolTip(Me.ReadOut2, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut2.UseVisualStyleBackColor = False
        '
        'ReadOut3
        '
        Me.ReadOut3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut3.Image = CType(resources.GetObject("ReadOut3.Image"), System.Drawing.Image)
        Me.ReadOut3.Location = New System.Drawing.Point(1019, 350)
        Me.ReadOut3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut3.Name = "ReadOut3"
        Me.ReadOut3.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut3.TabIndex = 525
        Me.ToolTip1.SetToolTip(Me.ReadOut3, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut3.UseVisualStyleBackColor = False
        '
        'ReadOut4
        '
        Me.ReadOut4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut4.Image = CType(resources.GetObject("ReadOut4.Image"), System.Drawing.Image)
        Me.ReadOut4.Location = New System.Drawing.Point(1019, 459)
        Me.ReadOut4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut4.Name = "ReadOut4"
        Me.ReadOut4.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut4.TabIndex = 526
        Me.ToolTip1.SetToolTip(Me.ReadOut4, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut4.UseVisualStyleBackColor = False
        '
        'ReadOut5
        '
        Me.ReadOut5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut5.Image = CType(resources.GetObject("ReadOut5.Image"), System.Drawing.Image)
        Me.ReadOut5.Location = New System.Drawing.Point(1019, 569)
        Me.ReadOut5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut5.Name = "ReadOut5"
        Me.ReadOut5.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut5.TabIndex = 527
        Me.ToolTip1.SetToolTip(Me.ReadOut5, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut5.UseVisualStyleBackColor = False
        '
        'ReadOut6
        '
        Me.ReadOut6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReadOut6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ReadOut6.Image = CType(resources.GetObject("ReadOut6.Image"), System.Drawing.Image)
        Me.ReadOut6.Location = New System.Drawing.Point(1019, 677)
        Me.ReadOut6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ReadOut6.Name = "ReadOut6"
        Me.ReadOut6.Size = New System.Drawing.Size(48, 48)
        Me.ReadOut6.TabIndex = 528
        Me.ToolTip1.SetToolTip(Me.ReadOut6, "Read Out SoundROM from Evaluation board and compare")
        Me.ReadOut6.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(16, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(44, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 514
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(16, 155)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(44, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 515
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(16, 375)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(44, 49)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 517
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(16, 266)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(44, 49)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 516
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(16, 593)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(44, 50)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 519
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(16, 485)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(44, 49)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 518
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(16, 702)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(44, 49)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 520
        Me.PictureBox8.TabStop = False
        '
        'SoundROMUpdateTool
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(1174, 824)
        Me.Controls.Add(Me.ReadOut6)
        Me.Controls.Add(Me.ReadOut5)
        Me.Controls.Add(Me.ReadOut4)
        Me.Controls.Add(Me.ReadOut3)
        Me.Controls.Add(Me.ReadOut2)
        Me.Controls.Add(Me.ReadOut1)
        Me.Controls.Add(Me.ReadOut0)
        Me.Controls.Add(Me.BacktoDefault)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Combobox6_SelectVol_CH0)
        Me.Controls.Add(Me.Combobox6_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox5_SelectVol_CH0)
        Me.Controls.Add(Me.Combobox5_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox4_SelectVol_CH0)
        Me.Controls.Add(Me.Combobox4_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox3_SelectVol_CH0)
        Me.Controls.Add(Me.Combobox3_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox2_SelectVol_CH0)
        Me.Controls.Add(Me.Combobox2_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox1_SelectVol_CH0)
        Me.Controls.Add(Me.Combobox1_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox0_SelectVol_CH1)
        Me.Controls.Add(Me.Combobox0_SelectVol_CH0)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.TextBox6_Sentences)
        Me.Controls.Add(Me.TextBox6_Phrases)
        Me.Controls.Add(Me.TextBox6_SoundROMSize)
        Me.Controls.Add(Me.TextBox6_TimeStamp)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox5_Sentences)
        Me.Controls.Add(Me.TextBox5_Phrases)
        Me.Controls.Add(Me.TextBox5_SoundROMSize)
        Me.Controls.Add(Me.TextBox5_TimeStamp)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox4_Sentences)
        Me.Controls.Add(Me.TextBox4_Phrases)
        Me.Controls.Add(Me.TextBox4_SoundROMSize)
        Me.Controls.Add(Me.TextBox4_TimeStamp)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.TextBox3_Sentences)
        Me.Controls.Add(Me.TextBox3_Phrases)
        Me.Controls.Add(Me.TextBox3_SoundROMSize)
        Me.Controls.Add(Me.TextBox3_TimeStamp)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox2_Sentences)
        Me.Controls.Add(Me.TextBox2_Phrases)
        Me.Controls.Add(Me.TextBox2_SoundROMSize)
        Me.Controls.Add(Me.TextBox2_TimeStamp)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox1_Sentences)
        Me.Controls.Add(Me.TextBox1_Phrases)
        Me.Controls.Add(Me.TextBox1_SoundROMSize)
        Me.Controls.Add(Me.TextBox1_TimeStamp)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TextBox0_Sentences)
        Me.Controls.Add(Me.TextBox0_Phrases)
        Me.Controls.Add(Me.TextBox0_SoundROMSize)
        Me.Controls.Add(Me.TextBox0_TimeStamp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button6_Setting)
        Me.Controls.Add(Me.Button5_Setting)
        Me.Controls.Add(Me.Button4_Setting)
        Me.Controls.Add(Me.Button3_Setting)
        Me.Controls.Add(Me.Button2_Setting)
        Me.Controls.Add(Me.Button1_Setting)
        Me.Controls.Add(Me.Button0_Setting)
        Me.Controls.Add(Me.Button0_SearchPath)
        Me.Controls.Add(Me.Cancel_path)
        Me.Controls.Add(Me.Button6_SetPlaylist)
        Me.Controls.Add(Me.Button5_SetPlaylist)
        Me.Controls.Add(Me.Button4_SetPlaylist)
        Me.Controls.Add(Me.Button2_SetPlaylist)
        Me.Controls.Add(Me.Button3_SetPlaylist)
        Me.Controls.Add(Me.Button1_SetPlaylist)
        Me.Controls.Add(Me.TextBox6_playlist_CH1)
        Me.Controls.Add(Me.TextBox6_playlist_CH0)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.TextBox5_playlist_CH1)
        Me.Controls.Add(Me.TextBox4_playlist_CH1)
        Me.Controls.Add(Me.TextBox5_playlist_CH0)
        Me.Controls.Add(Me.TextBox3_playlist_CH1)
        Me.Controls.Add(Me.TextBox4_playlist_CH0)
        Me.Controls.Add(Me.TextBox3_playlist_CH0)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox2_playlist_CH1)
        Me.Controls.Add(Me.TextBox2_playlist_CH0)
        Me.Controls.Add(Me.TextBox0_playlist_CH1)
        Me.Controls.Add(Me.TextBox0_Playlist_CH0)
        Me.Controls.Add(Me.TextBox1_playlist_CH1)
        Me.Controls.Add(Me.TextBox1_playlist_CH0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Button0_SetPlaylist)
        Me.Controls.Add(Me.Button0_SavePath)
        Me.Controls.Add(Me.Button0_WriteROM)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Button6_SavePath)
        Me.Controls.Add(Me.Button5_SavePath)
        Me.Controls.Add(Me.Button4_SavePath)
        Me.Controls.Add(Me.Button3_SavePath)
        Me.Controls.Add(Me.Button2_SavePath)
        Me.Controls.Add(Me.Button1_SavePath)
        Me.Controls.Add(Me.ComboBox6_path)
        Me.Controls.Add(Me.ComboBox5_path)
        Me.Controls.Add(Me.ComboBox4_path)
        Me.Controls.Add(Me.ComboBox3_path)
        Me.Controls.Add(Me.ComboBox2_path)
        Me.Controls.Add(Me.ComboBox1_path)
        Me.Controls.Add(Me.ComboBox0_path)
        Me.Controls.Add(Me.Button6_WriteROM)
        Me.Controls.Add(Me.Button5_WriteROM)
        Me.Controls.Add(Me.Button4_WriteROM)
        Me.Controls.Add(Me.Button3_WriteROM)
        Me.Controls.Add(Me.Button2_WriteROM)
        Me.Controls.Add(Me.Button1_WriteROM)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button6_SearchPath)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button5_SearchPath)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button4_SearchPath)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button3_SearchPath)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button2_SearchPath)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1_SearchPath)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "SoundROMUpdateTool"
        Me.Text = "S1C31D5x Evaluation Board Demo Update Tool rev1.20"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
