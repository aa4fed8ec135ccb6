<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BodyStyleForm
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
        Me.components = New System.ComponentModel.Container()
        Me.ApplyBodyStyle = New Guna.UI2.WinForms.Guna2Button()
        Me.BodyStylePreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.BodyStyleItems = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.BodyStyleTITLE = New Guna.UI2.WinForms.Guna2HtmlLabel()
        CType(Me.BodyStylePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ApplyBodyStyle
        '
        Me.ApplyBodyStyle.CheckedState.Parent = Me.ApplyBodyStyle
        Me.ApplyBodyStyle.CustomImages.Parent = Me.ApplyBodyStyle
        Me.ApplyBodyStyle.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyBodyStyle.ForeColor = System.Drawing.Color.White
        Me.ApplyBodyStyle.HoverState.Parent = Me.ApplyBodyStyle
        Me.ApplyBodyStyle.Location = New System.Drawing.Point(40, 316)
        Me.ApplyBodyStyle.Name = "ApplyBodyStyle"
        Me.ApplyBodyStyle.ShadowDecoration.Parent = Me.ApplyBodyStyle
        Me.ApplyBodyStyle.Size = New System.Drawing.Size(180, 45)
        Me.ApplyBodyStyle.TabIndex = 13
        Me.ApplyBodyStyle.Text = "Apply"
        '
        'BodyStylePreview
        '
        Me.BodyStylePreview.BackColor = System.Drawing.Color.Transparent
        Me.BodyStylePreview.Location = New System.Drawing.Point(302, 61)
        Me.BodyStylePreview.Name = "BodyStylePreview"
        Me.BodyStylePreview.ShadowDecoration.Enabled = True
        Me.BodyStylePreview.ShadowDecoration.Parent = Me.BodyStylePreview
        Me.BodyStylePreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.BodyStylePreview.Size = New System.Drawing.Size(658, 370)
        Me.BodyStylePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BodyStylePreview.TabIndex = 11
        Me.BodyStylePreview.TabStop = False
        '
        'Guna2AnimateWindow1
        '
        Me.Guna2AnimateWindow1.AnimationType = Guna.UI2.WinForms.Guna2AnimateWindow.AnimateWindowType.AW_HOR_POSITIVE
        Me.Guna2AnimateWindow1.Interval = 3000
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ApplyBodyStyle)
        Me.GroupBox4.Controls.Add(Me.BodyStyleItems)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 370)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "SELECT BODY STYLE TYPE"
        '
        'BodyStyleItems
        '
        Me.BodyStyleItems.Animated = True
        Me.BodyStyleItems.BackColor = System.Drawing.Color.Transparent
        Me.BodyStyleItems.BorderRadius = 10
        Me.BodyStyleItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BodyStyleItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BodyStyleItems.FocusedColor = System.Drawing.Color.Empty
        Me.BodyStyleItems.FocusedState.Parent = Me.BodyStyleItems
        Me.BodyStyleItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.BodyStyleItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.BodyStyleItems.FormattingEnabled = True
        Me.BodyStyleItems.HoverState.Parent = Me.BodyStyleItems
        Me.BodyStyleItems.ItemHeight = 30
        Me.BodyStyleItems.Items.AddRange(New Object() {"MOD 1 - CUI", "MOD 2 - GWT", "Default"})
        Me.BodyStyleItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BodyStyleItems.ItemsAppearance.Parent = Me.BodyStyleItems
        Me.BodyStyleItems.Location = New System.Drawing.Point(6, 19)
        Me.BodyStyleItems.Name = "BodyStyleItems"
        Me.BodyStyleItems.ShadowDecoration.Parent = Me.BodyStyleItems
        Me.BodyStyleItems.Size = New System.Drawing.Size(257, 36)
        Me.BodyStyleItems.TabIndex = 11
        Me.BodyStyleItems.TextTransform = Guna.UI2.WinForms.Enums.TextTransform.UpperCase
        '
        'BodyStyleTITLE
        '
        Me.BodyStyleTITLE.BackColor = System.Drawing.Color.Transparent
        Me.BodyStyleTITLE.ForeColor = System.Drawing.Color.White
        Me.BodyStyleTITLE.IsSelectionEnabled = False
        Me.BodyStyleTITLE.Location = New System.Drawing.Point(239, 17)
        Me.BodyStyleTITLE.Name = "BodyStyleTITLE"
        Me.BodyStyleTITLE.Size = New System.Drawing.Size(131, 15)
        Me.BodyStyleTITLE.TabIndex = 12
        Me.BodyStyleTITLE.Text = "BODY STYLE SWITCHER"
        '
        'BodyStyleForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.BodyStyleTITLE)
        Me.Controls.Add(Me.BodyStylePreview)
        Me.Controls.Add(Me.GroupBox4)
        Me.DoubleBuffered = True
        Me.Name = "BodyStyleForm"
        Me.Text = "BodyStyleForm"
        CType(Me.BodyStylePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BodyStylePreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents ApplyBodyStyle As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents BodyStyleItems As Guna.UI2.WinForms.Guna2ComboBox
    Friend WithEvents BodyStyleTITLE As Guna.UI2.WinForms.Guna2HtmlLabel
End Class
