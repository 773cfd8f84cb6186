<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistics
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.RunWins = New System.Windows.Forms.Label
        Me.RunLoses = New System.Windows.Forms.Label
        Me.RunTies = New System.Windows.Forms.Label
        Me.TotalWins = New System.Windows.Forms.Label
        Me.TotalLoses = New System.Windows.Forms.Label
        Me.TotalTies = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(100, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This run"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "In total"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Wins:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Losses:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Ties:"
        '
        'RunWins
        '
        Me.RunWins.AutoSize = True
        Me.RunWins.Location = New System.Drawing.Point(100, 37)
        Me.RunWins.Name = "RunWins"
        Me.RunWins.TabIndex = 5
        '
        'RunLoses
        '
        Me.RunLoses.AutoSize = True
        Me.RunLoses.Location = New System.Drawing.Point(100, 62)
        Me.RunLoses.Name = "RunLoses"
        Me.RunLoses.TabIndex = 6
        '
        'RunTies
        '
        Me.RunTies.AutoSize = True
        Me.RunTies.Location = New System.Drawing.Point(100, 87)
        Me.RunTies.Name = "RunTies"
        Me.RunTies.TabIndex = 7
        '
        'TotalWins
        '
        Me.TotalWins.AutoSize = True
        Me.TotalWins.Location = New System.Drawing.Point(170, 37)
        Me.TotalWins.Name = "TotalWins"
        Me.TotalWins.TabIndex = 8
        '
        'TotalLoses
        '
        Me.TotalLoses.AutoSize = True
        Me.TotalLoses.Location = New System.Drawing.Point(170, 62)
        Me.TotalLoses.Name = "TotalLoses"
        Me.TotalLoses.TabIndex = 9
        '
        'TotalTies
        '
        Me.TotalTies.AutoSize = True
        Me.TotalTies.Location = New System.Drawing.Point(170, 87)
        Me.TotalTies.Name = "TotalTies"
        Me.TotalTies.TabIndex = 10
        '
        'Statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(246, 112)
        Me.Controls.Add(Me.TotalTies)
        Me.Controls.Add(Me.TotalLoses)
        Me.Controls.Add(Me.TotalWins)
        Me.Controls.Add(Me.RunTies)
        Me.Controls.Add(Me.RunLoses)
        Me.Controls.Add(Me.RunWins)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Statistics"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistics"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RunWins As System.Windows.Forms.Label
    Friend WithEvents RunLoses As System.Windows.Forms.Label
    Friend WithEvents RunTies As System.Windows.Forms.Label
    Friend WithEvents TotalWins As System.Windows.Forms.Label
    Friend WithEvents TotalLoses As System.Windows.Forms.Label
    Friend WithEvents TotalTies As System.Windows.Forms.Label
End Class
