<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class set_playlist
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Playlist_Demo = New System.Windows.Forms.Label()
        Me.ComboBox_set_playlist_ch = New System.Windows.Forms.ComboBox()
        Me.TextBox_playlist = New System.Windows.Forms.TextBox()
        Me.Button_SetPlaylist = New System.Windows.Forms.Button()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Playlist_Demo
        '
        Me.Playlist_Demo.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Playlist_Demo.Location = New System.Drawing.Point(9, 20)
        Me.Playlist_Demo.Name = "Playlist_Demo"
        Me.Playlist_Demo.Size = New System.Drawing.Size(112, 30)
        Me.Playlist_Demo.TabIndex = 0
        '
        'ComboBox_set_playlist_ch
        '
        Me.ComboBox_set_playlist_ch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_set_playlist_ch.Items.AddRange(New Object() {"CH0", "CH1"})
        Me.ComboBox_set_playlist_ch.Location = New System.Drawing.Point(140, 24)
        Me.ComboBox_set_playlist_ch.Name = "ComboBox_set_playlist_ch"
        Me.ComboBox_set_playlist_ch.Size = New System.Drawing.Size(100, 23)
        Me.ComboBox_set_playlist_ch.TabIndex = 1
        '
        'TextBox_playlist
        '
        Me.TextBox_playlist.Location = New System.Drawing.Point(12, 64)
        Me.TextBox_playlist.Name = "TextBox_playlist"
        Me.TextBox_playlist.Size = New System.Drawing.Size(460, 23)
        Me.TextBox_playlist.TabIndex = 2
        '
        'Button_SetPlaylist
        '
        Me.Button_SetPlaylist.Location = New System.Drawing.Point(292, 104)
        Me.Button_SetPlaylist.Name = "Button_SetPlaylist"
        Me.Button_SetPlaylist.Size = New System.Drawing.Size(85, 30)
        Me.Button_SetPlaylist.TabIndex = 3
        Me.Button_SetPlaylist.Text = "Set"
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(387, 104)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(85, 30)
        Me.Button_Close.TabIndex = 4
        Me.Button_Close.Text = "Close"
        '
        'set_playlist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(484, 146)
        Me.Controls.Add(Me.Playlist_Demo)
        Me.Controls.Add(Me.ComboBox_set_playlist_ch)
        Me.Controls.Add(Me.TextBox_playlist)
        Me.Controls.Add(Me.Button_SetPlaylist)
        Me.Controls.Add(Me.Button_Close)
        Me.Name = "set_playlist"
        Me.Text = "Set Playlist"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Playlist_Demo As Label
    Friend WithEvents ComboBox_set_playlist_ch As ComboBox
    Friend WithEvents TextBox_playlist As TextBox
    Friend WithEvents Button_SetPlaylist As Button
    Friend WithEvents Button_Close As Button
End Class
