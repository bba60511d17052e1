<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Additional_SoundROM_Update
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
        Me.SoundROM_Demo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'SoundROM_Demo
        '
        Me.SoundROM_Demo.Font = New System.Drawing.Font("Meiryo UI", 13.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SoundROM_Demo.Location = New System.Drawing.Point(9, 20)
        Me.SoundROM_Demo.Name = "SoundROM_Demo"
        Me.SoundROM_Demo.Size = New System.Drawing.Size(220, 30)
        Me.SoundROM_Demo.TabIndex = 0
        '
        'Additional_SoundROM_Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(400, 120)
        Me.Controls.Add(Me.SoundROM_Demo)
        Me.Name = "Additional_SoundROM_Update"
        Me.Text = "Additional SoundROM Update"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SoundROM_Demo As Label
End Class
