<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Voice_Settings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list and the synthesizer.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing Then
                pTalk.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SpeedTrackBar = New System.Windows.Forms.TrackBar
        Me.VOKButton = New System.Windows.Forms.Button
        Me.VCancelButton = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.SpeedTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(55, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(179, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Voice:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Speed:"
        '
        'SpeedTrackBar
        '
        Me.SpeedTrackBar.Location = New System.Drawing.Point(73, 53)
        Me.SpeedTrackBar.Minimum = -10
        Me.SpeedTrackBar.Name = "SpeedTrackBar"
        Me.SpeedTrackBar.Size = New System.Drawing.Size(104, 45)
        Me.SpeedTrackBar.TabIndex = 4
        Me.SpeedTrackBar.Value = 10
        '
        'VOKButton
        '
        Me.VOKButton.Location = New System.Drawing.Point(73, 117)
        Me.VOKButton.Name = "VOKButton"
        Me.VOKButton.Size = New System.Drawing.Size(75, 23)
        Me.VOKButton.TabIndex = 6
        Me.VOKButton.Text = "OK"
        Me.VOKButton.UseVisualStyleBackColor = True
        '
        'VCancelButton
        '
        Me.VCancelButton.Location = New System.Drawing.Point(159, 117)
        Me.VCancelButton.Name = "VCancelButton"
        Me.VCancelButton.Size = New System.Drawing.Size(75, 23)
        Me.VCancelButton.TabIndex = 7
        Me.VCancelButton.Text = "Cancel"
        Me.VCancelButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(183, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 8
        '
        'Voice_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(246, 152)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.VCancelButton)
        Me.Controls.Add(Me.VOKButton)
        Me.Controls.Add(Me.SpeedTrackBar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Voice_Settings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Voice Settings"
        Me.TopMost = True
        CType(Me.SpeedTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpeedTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents VOKButton As System.Windows.Forms.Button
    Friend WithEvents VCancelButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
