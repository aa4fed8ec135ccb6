<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PressRoom
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PressRoomTitle = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.PressRoomPreview = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PressRoomItems = New Guna.UI2.WinForms.Guna2ComboBox()
        Me.ApplyPressRoom = New Guna.UI2.WinForms.Guna2Button()
        CType(Me.PressRoomPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'PressRoomTitle
        '
        Me.PressRoomTitle.BackColor = System.Drawing.Color.Transparent
        Me.PressRoomTitle.ForeColor = System.Drawing.Color.White
        Me.PressRoomTitle.IsSelectionEnabled = False
        Me.PressRoomTitle.Location = New System.Drawing.Point(183, 8)
        Me.PressRoomTitle.Name = "PressRoomTitle"
        Me.PressRoomTitle.Size = New System.Drawing.Size(104, 15)
        Me.PressRoomTitle.TabIndex = 13
        Me.PressRoomTitle.Text = "Press Room Switcher"
        '
        'PressRoomPreview
        '
        Me.PressRoomPreview.BackColor = System.Drawing.Color.Transparent
        Me.PressRoomPreview.FillColor = System.Drawing.Color.Transparent
        Me.PressRoomPreview.Location = New System.Drawing.Point(308, 60)
        Me.PressRoomPreview.Name = "PressRoomPreview"
        Me.PressRoomPreview.ShadowDecoration.Enabled = True
        Me.PressRoomPreview.ShadowDecoration.Parent = Me.PressRoomPreview
        Me.PressRoomPreview.ShadowDecoration.Shadow = New System.Windows.Forms.Padding(10)
        Me.PressRoomPreview.Size = New System.Drawing.Size(472, 266)
        Me.PressRoomPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PressRoomPreview.TabIndex = 15
        Me.PressRoomPreview.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.PressRoomItems)
        Me.GroupBox4.Controls.Add(Me.ApplyPressRoom)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(21, 55)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(269, 370)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select PressRoom"
        '
        'PressRoomItems
        '
        Me.PressRoomItems.Animated = True
        Me.PressRoomItems.BackColor = System.Drawing.Color.Transparent
        Me.PressRoomItems.BorderRadius = 10
        Me.PressRoomItems.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PressRoomItems.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PressRoomItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PressRoomItems.FocusedColor = System.Drawing.Color.Empty
        Me.PressRoomItems.FocusedState.Parent = Me.PressRoomItems
        Me.PressRoomItems.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.PressRoomItems.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.PressRoomItems.FormattingEnabled = True
        Me.PressRoomItems.HoverState.Parent = Me.PressRoomItems
        Me.PressRoomItems.IntegralHeight = False
        Me.PressRoomItems.ItemHeight = 30
        Me.PressRoomItems.Items.AddRange(New Object() {"Pep Guardiola", "Mikel Arteta", "Arne Slot", "Ange Postecoglou", "Unai Emery", "Ruben Amorim", "Erik Ten Hag", "Diego Simeone", "Carlo Ancelotti", "Hansi Flick", "Gasperini", "Simone Inzaghi", "Antonio Conte", "Julian Nagelsmann", "Xabi Alonso", "José Mourinho", "Luis Enrique", "Mauricio Pochettino", "Zinédine Zidane", "Jorge Jesus", "Thomas Tuchel", "Marcel Koller"})
        Me.PressRoomItems.ItemsAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PressRoomItems.ItemsAppearance.Parent = Me.PressRoomItems
        Me.PressRoomItems.Location = New System.Drawing.Point(6, 19)
        Me.PressRoomItems.Name = "PressRoomItems"
        Me.PressRoomItems.ShadowDecoration.Parent = Me.PressRoomItems
        Me.PressRoomItems.Size = New System.Drawing.Size(257, 36)
        Me.PressRoomItems.Style = Guna.UI2.WinForms.Enums.TextBoxStyle.Material
        Me.PressRoomItems.TabIndex = 13
        '
        'ApplyPressRoom
        '
        Me.ApplyPressRoom.CheckedState.Parent = Me.ApplyPressRoom
        Me.ApplyPressRoom.CustomImages.Parent = Me.ApplyPressRoom
        Me.ApplyPressRoom.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ApplyPressRoom.ForeColor = System.Drawing.Color.White
        Me.ApplyPressRoom.HoverState.Parent = Me.ApplyPressRoom
        Me.ApplyPressRoom.Location = New System.Drawing.Point(37, 314)
        Me.ApplyPressRoom.Name = "ApplyPressRoom"
        Me.ApplyPressRoom.ShadowDecoration.Parent = Me.ApplyPressRoom
        Me.ApplyPressRoom.Size = New System.Drawing.Size(180, 45)
        Me.ApplyPressRoom.TabIndex = 12
        Me.ApplyPressRoom.Text = "Apply"
        '
        'PressRoom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG
        Me.ClientSize = New System.Drawing.Size(793, 439)
        Me.Controls.Add(Me.PressRoomPreview)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.PressRoomTitle)
        Me.DoubleBuffered = True
        Me.Name = "PressRoom"
        Me.Text = "PressRoom"
        CType(Me.PressRoomPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PressRoomTitle As Guna.UI2.WinForms.Guna2HtmlLabel
    Friend WithEvents PressRoomPreview As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ApplyPressRoom As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents PressRoomItems As Guna.UI2.WinForms.Guna2ComboBox
End Class
