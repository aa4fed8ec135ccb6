<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ERRORFORM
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
        Me.GunaLabel1 = New Guna.UI.WinForms.GunaLabel()
        Me.WebsiteLink = New Guna.UI.WinForms.GunaLabel()
        Me.CloseButton = New Guna.UI.WinForms.GunaButton()
        Me.GunaPictureBox2 = New Guna.UI.WinForms.GunaPictureBox()
        Me.GunaPictureBox1 = New Guna.UI.WinForms.GunaPictureBox()
        CType(Me.GunaPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GunaPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GunaLabel1
        '
        Me.GunaLabel1.AutoSize = True
        Me.GunaLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GunaLabel1.Location = New System.Drawing.Point(273, 43)
        Me.GunaLabel1.Name = "GunaLabel1"
        Me.GunaLabel1.Size = New System.Drawing.Size(0, 15)
        Me.GunaLabel1.TabIndex = 1
        '
        'WebsiteLink
        '
        Me.WebsiteLink.AutoSize = True
        Me.WebsiteLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebsiteLink.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.WebsiteLink.Location = New System.Drawing.Point(8, 266)
        Me.WebsiteLink.Name = "WebsiteLink"
        Me.WebsiteLink.Size = New System.Drawing.Size(121, 15)
        Me.WebsiteLink.TabIndex = 14
        Me.WebsiteLink.Text = "launcher-home.example"
        '
        'CloseButton
        '
        Me.CloseButton.Animated = True
        Me.CloseButton.AnimationHoverSpeed = 0.07!
        Me.CloseButton.AnimationSpeed = 0.03!
        Me.CloseButton.BaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.CloseButton.BorderColor = System.Drawing.Color.Black
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CloseButton.FocusedColor = System.Drawing.Color.Empty
        Me.CloseButton.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CloseButton.ForeColor = System.Drawing.Color.White
        Me.CloseButton.Image = Global.CYMELIX.My.Resources.Resources.Close
        Me.CloseButton.ImageAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.CloseButton.ImageSize = New System.Drawing.Size(45, 30)
        Me.CloseButton.Location = New System.Drawing.Point(497, 10)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.OnHoverBaseColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.CloseButton.OnHoverBorderColor = System.Drawing.Color.Black
        Me.CloseButton.OnHoverForeColor = System.Drawing.Color.White
        Me.CloseButton.OnHoverImage = Nothing
        Me.CloseButton.OnPressedColor = System.Drawing.Color.Black
        Me.CloseButton.Size = New System.Drawing.Size(60, 40)
        Me.CloseButton.TabIndex = 13
        '
        'GunaPictureBox2
        '
        Me.GunaPictureBox2.BackgroundImage = Global.CYMELIX.My.Resources.Resources.UnofficialUpdates
        Me.GunaPictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GunaPictureBox2.BaseColor = System.Drawing.Color.White
        Me.GunaPictureBox2.Location = New System.Drawing.Point(178, -12)
        Me.GunaPictureBox2.Name = "GunaPictureBox2"
        Me.GunaPictureBox2.Size = New System.Drawing.Size(388, 301)
        Me.GunaPictureBox2.TabIndex = 2
        Me.GunaPictureBox2.TabStop = False
        '
        'GunaPictureBox1
        '
        Me.GunaPictureBox1.BackgroundImage = Global.CYMELIX.My.Resources.Resources.UpdateAvailable1
        Me.GunaPictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GunaPictureBox1.BaseColor = System.Drawing.Color.White
        Me.GunaPictureBox1.Location = New System.Drawing.Point(12, 57)
        Me.GunaPictureBox1.Name = "GunaPictureBox1"
        Me.GunaPictureBox1.Size = New System.Drawing.Size(171, 166)
        Me.GunaPictureBox1.TabIndex = 0
        Me.GunaPictureBox1.TabStop = False
        '
        'ERRORFORM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(569, 287)
        Me.ControlBox = False
        Me.Controls.Add(Me.GunaPictureBox1)
        Me.Controls.Add(Me.WebsiteLink)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.GunaPictureBox2)
        Me.Controls.Add(Me.GunaLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ERRORFORM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ERRORFORM"
        CType(Me.GunaPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GunaPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GunaPictureBox1 As Guna.UI.WinForms.GunaPictureBox
    Friend WithEvents GunaLabel1 As Guna.UI.WinForms.GunaLabel
    Friend WithEvents GunaPictureBox2 As Guna.UI.WinForms.GunaPictureBox
    Friend WithEvents CloseButton As Guna.UI.WinForms.GunaButton
    Friend WithEvents WebsiteLink As Guna.UI.WinForms.GunaLabel
End Class
