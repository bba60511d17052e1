<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReadOut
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
        Me.DemoNumber = New System.Windows.Forms.TextBox()
        Me.StartAddress = New System.Windows.Forms.TextBox()
        Me.SoundROMSize = New System.Windows.Forms.TextBox()
        Me.OriginalPath = New System.Windows.Forms.TextBox()
        Me.StorePath = New System.Windows.Forms.TextBox()
        Me.Size_check = New System.Windows.Forms.Label()
        Me.Data_check = New System.Windows.Forms.Label()
        Me.Button_Read = New System.Windows.Forms.Button()
        Me.Button_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DemoNumber
        '
        Me.DemoNumber.ReadOnly = True
        Me.DemoNumber.Location = New System.Drawing.Point(12, 20)
        Me.DemoNumber.Name = "DemoNumber"
        Me.DemoNumber.Size = New System.Drawing.Size(112, 23)
        Me.DemoNumber.TabIndex = 0
        '
        'StartAddress
        '
        Me.StartAddress.ReadOnly = True
        Me.StartAddress.Location = New System.Drawing.Point(150, 20)
        Me.StartAddress.Name = "StartAddress"
        Me.StartAddress.Size = New System.Drawing.Size(112, 23)
        Me.StartAddress.TabIndex = 1
        '
        'SoundROMSize
        '
        Me.SoundROMSize.ReadOnly = True
        Me.SoundROMSize.Location = New System.Drawing.Point(300, 20)
        Me.SoundROMSize.Name = "SoundROMSize"
        Me.SoundROMSize.Size = New System.Drawing.Size(112, 23)
        Me.SoundROMSize.TabIndex = 2
        '
        'OriginalPath
        '
        Me.OriginalPath.ReadOnly = True
        Me.OriginalPath.Location = New System.Drawing.Point(12, 56)
        Me.OriginalPath.Name = "OriginalPath"
        Me.OriginalPath.Size = New System.Drawing.Size(460, 23)
        Me.OriginalPath.TabIndex = 3
        '
        'StorePath
        '
        Me.StorePath.ReadOnly = True
        Me.StorePath.Location = New System.Drawing.Point(12, 92)
        Me.StorePath.Name = "StorePath"
        Me.StorePath.Size = New System.Drawing.Size(460, 23)
        Me.StorePath.TabIndex = 4
        '
        'Size_check
        '
        Me.Size_check.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Size_check.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Size_check.Location = New System.Drawing.Point(12, 132)
        Me.Size_check.Name = "Size_check"
        Me.Size_check.Size = New System.Drawing.Size(112, 30)
        Me.Size_check.TabIndex = 5
        Me.Size_check.Text = "Size"
        '
        'Data_check
        '
        Me.Data_check.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Data_check.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Data_check.Location = New System.Drawing.Point(150, 132)
        Me.Data_check.Name = "Data_check"
        Me.Data_check.Size = New System.Drawing.Size(112, 30)
        Me.Data_check.TabIndex = 6
        Me.Data_check.Text = "Data"
        '
        'Button_Read
        '
        Me.Button_Read.Location = New System.Drawing.Point(292, 132)
        Me.Button_Read.Name = "Button_Read"
        Me.Button_Read.Size = New System.Drawing.Size(85, 30)
        Me.Button_Read.TabIndex = 7
        Me.Button_Read.Text = "Read"
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(387, 132)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(85, 30)
        Me.Button_Close.TabIndex = 8
        Me.Button_Close.Text = "Close"
        '
        'ReadOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(484, 174)
        Me.Controls.Add(Me.DemoNumber)
        Me.Controls.Add(Me.StartAddress)
        Me.Controls.Add(Me.SoundROMSize)
        Me.Controls.Add(Me.OriginalPath)
        Me.Controls.Add(Me.StorePath)
        Me.Controls.Add(Me.Size_check)
        Me.Controls.Add(Me.Data_check)
        Me.Controls.Add(Me.Button_Read)
        Me.Controls.Add(Me.Button_Close)
        Me.Name = "ReadOut"
        Me.Text = "Read Out"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DemoNumber As TextBox
    Friend WithEvents StartAddress As TextBox
    Friend WithEvents SoundROMSize As TextBox
    Friend WithEvents OriginalPath As TextBox
    Friend WithEvents StorePath As TextBox
    Friend WithEvents Size_check As Label
    Friend WithEvents Data_check As Label
    Friend WithEvents Button_Read As Button
    Friend WithEvents Button_Close As Button
End Class
