<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class parameter
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(parameter))
        Me.Cancel_volume = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Combobox_SelectStopMode_CH1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Combobox_SelectPauseMode_CH1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Combobox_SelectPauseMode_CH0 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combobox_SelectStopMode_CH0 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button_SaveSetting = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Vol_Demo = New System.Windows.Forms.Label()
        Me.Combobox_SelectMuteMode_CH0 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Combobox_SelectMuteMode_CH1 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Combobox_SelectSpeed_CH0 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Combobox_SelectRepeat_CH0 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Combobox_SelectRepeat_CH1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Cancel_volume
        '
        Me.Cancel_volume.Location = New System.Drawing.Point(414, 512)
        Me.Cancel_volume.Name = "Cancel_volume"
        Me.Cancel_volume.Size = New System.Drawing.Size(139, 24)
        Me.Cancel_volume.TabIndex = 423
        Me.Cancel_volume.Text = "Close"
        Me.ToolTip1.SetToolTip(Me.Cancel_volume, "Without Save, the change is ignored")
        Me.Cancel_volume.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 25)
        Me.Label1.TabIndex = 425
        Me.Label1.Text = "♪ CH1"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Location = New System.Drawing.Point(40, 290)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(410, 176)
        Me.Button11.TabIndex = 424
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Combobox_SelectStopMode_CH1
        '
        Me.Combobox_SelectStopMode_CH1.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectStopMode_CH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectStopMode_CH1.FormattingEnabled = True
        Me.Combobox_SelectStopMode_CH1.Location = New System.Drawing.Point(197, 304)
        Me.Combobox_SelectStopMode_CH1.Name = "Combobox_SelectStopMode_CH1"
        Me.Combobox_SelectStopMode_CH1.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectStopMode_CH1.TabIndex = 429
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectStopMode_CH1, "Select Stop mode")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 18)
        Me.Label2.TabIndex = 428
        Me.Label2.Text = "Stop Mode:"
        '
        'Combobox_SelectPauseMode_CH1
        '
        Me.Combobox_SelectPauseMode_CH1.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectPauseMode_CH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectPauseMode_CH1.FormattingEnabled = True
        Me.Combobox_SelectPauseMode_CH1.Location = New System.Drawing.Point(197, 334)
        Me.Combobox_SelectPauseMode_CH1.Name = "Combobox_SelectPauseMode_CH1"
        Me.Combobox_SelectPauseMode_CH1.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectPauseMode_CH1.TabIndex = 431
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectPauseMode_CH1, "Select Pause mode")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(48, 334)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 18)
        Me.Label4.TabIndex = 430
        Me.Label4.Text = "Pause Mode:"
        '
        'Combobox_SelectPauseMode_CH0
        '
        Me.Combobox_SelectPauseMode_CH0.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectPauseMode_CH0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectPauseMode_CH0.FormattingEnabled = True
        Me.Combobox_SelectPauseMode_CH0.Location = New System.Drawing.Point(197, 127)
        Me.Combobox_SelectPauseMode_CH0.Name = "Combobox_SelectPauseMode_CH0"
        Me.Combobox_SelectPauseMode_CH0.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectPauseMode_CH0.TabIndex = 440
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectPauseMode_CH0, "Select Pause mode")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(48, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 18)
        Me.Label5.TabIndex = 439
        Me.Label5.Text = "Pause Mode:"
        '
        'Combobox_SelectStopMode_CH0
        '
        Me.Combobox_SelectStopMode_CH0.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectStopMode_CH0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectStopMode_CH0.FormattingEnabled = True
        Me.Combobox_SelectStopMode_CH0.Location = New System.Drawing.Point(197, 97)
        Me.Combobox_SelectStopMode_CH0.Name = "Combobox_SelectStopMode_CH0"
        Me.Combobox_SelectStopMode_CH0.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectStopMode_CH0.TabIndex = 438
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectStopMode_CH0, "Select Stop mode")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 18)
        Me.Label6.TabIndex = 437
        Me.Label6.Text = "Stop Mode:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Meiryo UI", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 25)
        Me.Label8.TabIndex = 434
        Me.Label8.Text = "☺ CH0"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(40, 83)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(410, 176)
        Me.Button2.TabIndex = 433
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button_SaveSetting
        '
        Me.Button_SaveSetting.Image = CType(resources.GetObject("Button_SaveSetting.Image"), System.Drawing.Image)
        Me.Button_SaveSetting.Location = New System.Drawing.Point(474, 83)
        Me.Button_SaveSetting.Name = "Button_SaveSetting"
        Me.Button_SaveSetting.Size = New System.Drawing.Size(48, 48)
        Me.Button_SaveSetting.TabIndex = 441
        Me.ToolTip1.SetToolTip(Me.Button_SaveSetting, "Save Setting")
        Me.Button_SaveSetting.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(114, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 30)
        Me.Label9.TabIndex = 445
        Me.Label9.Text = "Setting"
        '
        'Vol_Demo
        '
        Me.Vol_Demo.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Vol_Demo.Location = New System.Drawing.Point(9, 20)
        Me.Vol_Demo.Name = "Vol_Demo"
        Me.Vol_Demo.Size = New System.Drawing.Size(112, 30)
        Me.Vol_Demo.TabIndex = 444
        '
        'Combobox_SelectMuteMode_CH0
        '
        Me.Combobox_SelectMuteMode_CH0.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectMuteMode_CH0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectMuteMode_CH0.FormattingEnabled = True
        Me.Combobox_SelectMuteMode_CH0.Location = New System.Drawing.Point(197, 157)
        Me.Combobox_SelectMuteMode_CH0.Name = "Combobox_SelectMuteMode_CH0"
        Me.Combobox_SelectMuteMode_CH0.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectMuteMode_CH0.TabIndex = 447
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectMuteMode_CH0, "Select Mute mode")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(48, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 446
        Me.Label10.Text = "Mute Mode:"
        '
        'Combobox_SelectMuteMode_CH1
        '
        Me.Combobox_SelectMuteMode_CH1.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectMuteMode_CH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectMuteMode_CH1.FormattingEnabled = True
        Me.Combobox_SelectMuteMode_CH1.Location = New System.Drawing.Point(197, 364)
        Me.Combobox_SelectMuteMode_CH1.Name = "Combobox_SelectMuteMode_CH1"
        Me.Combobox_SelectMuteMode_CH1.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectMuteMode_CH1.TabIndex = 449
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectMuteMode_CH1, "Select Mute mode")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(48, 364)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 18)
        Me.Label11.TabIndex = 448
        Me.Label11.Text = "Mute Mode:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(12, 33)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(541, 463)
        Me.Button1.TabIndex = 450
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Combobox_SelectSpeed_CH0
        '
        Me.Combobox_SelectSpeed_CH0.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectSpeed_CH0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectSpeed_CH0.FormattingEnabled = True
        Me.Combobox_SelectSpeed_CH0.Location = New System.Drawing.Point(197, 217)
        Me.Combobox_SelectSpeed_CH0.Name = "Combobox_SelectSpeed_CH0"
        Me.Combobox_SelectSpeed_CH0.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectSpeed_CH0.TabIndex = 456
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectSpeed_CH0, "Select Voice Speed for CH0")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 217)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(143, 18)
        Me.Label13.TabIndex = 455
        Me.Label13.Text = "Initial Voice Speed:"
        '
        'Combobox_SelectRepeat_CH0
        '
        Me.Combobox_SelectRepeat_CH0.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectRepeat_CH0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectRepeat_CH0.FormattingEnabled = True
        Me.Combobox_SelectRepeat_CH0.Location = New System.Drawing.Point(197, 187)
        Me.Combobox_SelectRepeat_CH0.Name = "Combobox_SelectRepeat_CH0"
        Me.Combobox_SelectRepeat_CH0.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectRepeat_CH0.TabIndex = 454
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectRepeat_CH0, "Select Repeat times")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(48, 187)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 18)
        Me.Label14.TabIndex = 453
        Me.Label14.Text = "Repeat:"
        '
        'Combobox_SelectRepeat_CH1
        '
        Me.Combobox_SelectRepeat_CH1.BackColor = System.Drawing.Color.LightBlue
        Me.Combobox_SelectRepeat_CH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combobox_SelectRepeat_CH1.FormattingEnabled = True
        Me.Combobox_SelectRepeat_CH1.Location = New System.Drawing.Point(197, 394)
        Me.Combobox_SelectRepeat_CH1.Name = "Combobox_SelectRepeat_CH1"
        Me.Combobox_SelectRepeat_CH1.Size = New System.Drawing.Size(220, 23)
        Me.Combobox_SelectRepeat_CH1.TabIndex = 452
        Me.ToolTip1.SetToolTip(Me.Combobox_SelectRepeat_CH1, "Select Repeat times")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Meiryo UI", 7.8!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(48, 394)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 18)
        Me.Label15.TabIndex = 451
        Me.Label15.Text = "Repaet:"
        '
        'parameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(565, 554)
        Me.Controls.Add(Me.Combobox_SelectSpeed_CH0)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Combobox_SelectRepeat_CH0)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Combobox_SelectRepeat_CH1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Combobox_SelectMuteMode_CH1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Combobox_SelectMuteMode_CH0)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Vol_Demo)
        Me.Controls.Add(Me.Button_SaveSetting)
        Me.Controls.Add(Me.Combobox_SelectPauseMode_CH0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Combobox_SelectStopMode_CH0)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Combobox_SelectPauseMode_CH1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Combobox_SelectStopMode_CH1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Cancel_volume)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button1)
        Me.Name = "parameter"
        Me.Text = "Mode Setting"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Cancel_volume As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents Combobox_SelectStopMode_CH1 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Combobox_SelectPauseMode_CH1 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Combobox_SelectPauseMode_CH0 As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Combobox_SelectStopMode_CH0 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button_SaveSetting As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Vol_Demo As Label
    Friend WithEvents Combobox_SelectMuteMode_CH0 As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Combobox_SelectMuteMode_CH1 As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Combobox_SelectSpeed_CH0 As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Combobox_SelectRepeat_CH0 As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Combobox_SelectRepeat_CH1 As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents ToolTip1 As ToolTip
End Class
