<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomCup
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
        Me.ApplyFWCW = New Guna.UI2.WinForms.Guna2Button()
        Me.ApplyDefault = New Guna.UI2.WinForms.Guna2Button()
        Me.SuspendLayout()
        '
        'ApplyFWCW
        '
        Me.ApplyFWCW.CheckedState.Parent = Me.ApplyFWCW
        Me.ApplyFWCW.CustomImages.Parent = Me.ApplyFWCW
        Me.ApplyFWCW.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyFWCW.ForeColor = System.Drawing.Color.White
        Me.ApplyFWCW.HoverState.Parent = Me.ApplyFWCW
        Me.ApplyFWCW.Location = New System.Drawing.Point(45, 163)
        Me.ApplyFWCW.Name = "ApplyFWCW"
        Me.ApplyFWCW.ShadowDecoration.Parent = Me.ApplyFWCW
        Me.ApplyFWCW.Size = New System.Drawing.Size(151, 32)
        Me.ApplyFWCW.TabIndex = 17
        Me.ApplyFWCW.Text = "Select"
        '
        'ApplyDefault
        '
        Me.ApplyDefault.CheckedState.Parent = Me.ApplyDefault
        Me.ApplyDefault.CustomImages.Parent = Me.ApplyDefault
        Me.ApplyDefault.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyDefault.ForeColor = System.Drawing.Color.White
        Me.ApplyDefault.HoverState.Parent = Me.ApplyDefault
        Me.ApplyDefault.Location = New System.Drawing.Point(823, 388)
        Me.ApplyDefault.Name = "ApplyDefault"
        Me.ApplyDefault.ShadowDecoration.Parent = Me.ApplyDefault
        Me.ApplyDefault.Size = New System.Drawing.Size(151, 32)
        Me.ApplyDefault.TabIndex = 18
        Me.ApplyDefault.Text = "Default"
        '
        'CustomCup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.CYMELIX.My.Resources.Resources.CUPMOD
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.ApplyDefault)
        Me.Controls.Add(Me.ApplyFWCW)
        Me.Name = "CustomCup"
        Me.Text = "CustomCup"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ApplyFWCW As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents ApplyDefault As Guna.UI2.WinForms.Guna2Button
End Class
