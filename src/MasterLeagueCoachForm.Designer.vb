<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MasterLeagueCoachForm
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
        Me.MasterLeagueCoachTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.SuspendLayout()
        '
        'MasterLeagueCoachTitle
        '
        Me.MasterLeagueCoachTitle.BackColor = System.Drawing.Color.Transparent
        Me.MasterLeagueCoachTitle.ForeColor = System.Drawing.Color.White
        Me.MasterLeagueCoachTitle.IsSelectionEnabled = False
        Me.MasterLeagueCoachTitle.Location = New System.Drawing.Point(183, 8)
        Me.MasterLeagueCoachTitle.Name = "MasterLeagueCoachTitle"
        Me.MasterLeagueCoachTitle.Size = New System.Drawing.Size(104, 15)
        Me.MasterLeagueCoachTitle.TabIndex = 13
        Me.MasterLeagueCoachTitle.Text = "MasterLeague Coach"
        '
        'MasterLeagueCoachForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG
        Me.ClientSize = New System.Drawing.Size(793, 439)
        Me.Controls.Add(Me.MasterLeagueCoachTitle)
        Me.DoubleBuffered = True
        Me.Name = "MasterLeagueCoachForm"
        Me.Text = "MasterLeagueCoachForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MasterLeagueCoachTitle As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
