<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OthersForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Animation1 As Guna.UI2.AnimatorNS.Animation = New Guna.UI2.AnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OthersForm))
        Me.Guna2Transition1 = New Guna.UI2.WinForms.Guna2Transition()
        Me.GamePlanStuck = New Guna.UI.WinForms.GunaLabel()
        Me.DebugButtonON = New Guna.UI2.WinForms.Guna2Button()
        Me.DebugButtonOFF = New Guna.UI2.WinForms.Guna2Button()
        Me.MatchConditions = New Guna.UI.WinForms.GunaLabel()
        Me.Sunny = New Guna.UI2.WinForms.Guna2Button()
        Me.Night = New Guna.UI2.WinForms.Guna2Button()
        Me.Random = New Guna.UI2.WinForms.Guna2Button()
        Me.DebugStatus = New Guna.UI.WinForms.GunaLabel()
        Me.READO = New Guna.UI.WinForms.GunaLabel()
        Me.DBGMODE = New Guna.UI.WinForms.GunaLabel()
        Me.EDITMODEPLAYERANIMATION = New Guna.UI.WinForms.GunaLabel()
        Me.EDITANMION = New Guna.UI2.WinForms.Guna2Button()
        Me.EDITANMIOFF = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2AnimateWindow1 = New Guna.UI2.WinForms.Guna2AnimateWindow(Me.components)
        Me.SuspendLayout()
        '
        'Guna2Transition1
        '
        Me.Guna2Transition1.Cursor = Nothing
        Animation1.AnimateOnlyDifferences = True
        Animation1.BlindCoeff = CType(resources.GetObject("Animation1.BlindCoeff"), System.Drawing.PointF)
        Animation1.LeafCoeff = 0!
        Animation1.MaxTime = 1.0!
        Animation1.MinTime = 0!
        Animation1.MosaicCoeff = CType(resources.GetObject("Animation1.MosaicCoeff"), System.Drawing.PointF)
        Animation1.MosaicShift = CType(resources.GetObject("Animation1.MosaicShift"), System.Drawing.PointF)
        Animation1.MosaicSize = 0
        Animation1.Padding = New System.Windows.Forms.Padding(0)
        Animation1.RotateCoeff = 0!
        Animation1.RotateLimit = 0!
        Animation1.ScaleCoeff = CType(resources.GetObject("Animation1.ScaleCoeff"), System.Drawing.PointF)
        Animation1.SlideCoeff = CType(resources.GetObject("Animation1.SlideCoeff"), System.Drawing.PointF)
        Animation1.TimeCoeff = 0!
        Animation1.TransparencyCoeff = 0!
        Me.Guna2Transition1.DefaultAnimation = Animation1
        '
        'GamePlanStuck
        '
        Me.GamePlanStuck.AutoSize = True
        Me.GamePlanStuck.BackColor = System.Drawing.Color.Brown
        Me.Guna2Transition1.SetDecoration(Me.GamePlanStuck, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.GamePlanStuck.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GamePlanStuck.ForeColor = System.Drawing.SystemColors.Control
        Me.GamePlanStuck.Location = New System.Drawing.Point(12, 45)
        Me.GamePlanStuck.Name = "GamePlanStuck"
        Me.GamePlanStuck.Size = New System.Drawing.Size(500, 21)
        Me.GamePlanStuck.TabIndex = 0
        Me.GamePlanStuck.Text = "GamePlan Stuck Fix - قم بتشغيل هذه الخاصية اذا كنت تعاني من تهنيج اللعبة عند فتح خطة اللعب"
        Me.GamePlanStuck.UseCompatibleTextRendering = True
        '
        'DebugButtonON
        '
        Me.DebugButtonON.CheckedState.Parent = Me.DebugButtonON
        Me.DebugButtonON.CustomImages.Parent = Me.DebugButtonON
        Me.Guna2Transition1.SetDecoration(Me.DebugButtonON, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DebugButtonON.FillColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.DebugButtonON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DebugButtonON.ForeColor = System.Drawing.Color.White
        Me.DebugButtonON.HoverState.Parent = Me.DebugButtonON
        Me.DebugButtonON.Location = New System.Drawing.Point(890, 37)
        Me.DebugButtonON.Name = "DebugButtonON"
        Me.DebugButtonON.PressedDepth = 10
        Me.DebugButtonON.ShadowDecoration.Enabled = True
        Me.DebugButtonON.ShadowDecoration.Parent = Me.DebugButtonON
        Me.DebugButtonON.Size = New System.Drawing.Size(72, 29)
        Me.DebugButtonON.TabIndex = 3
        Me.DebugButtonON.Text = "ON"
        '
        'DebugButtonOFF
        '
        Me.DebugButtonOFF.CheckedState.Parent = Me.DebugButtonOFF
        Me.DebugButtonOFF.CustomImages.Parent = Me.DebugButtonOFF
        Me.Guna2Transition1.SetDecoration(Me.DebugButtonOFF, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DebugButtonOFF.FillColor = System.Drawing.Color.DimGray
        Me.DebugButtonOFF.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DebugButtonOFF.ForeColor = System.Drawing.Color.White
        Me.DebugButtonOFF.HoverState.Parent = Me.DebugButtonOFF
        Me.DebugButtonOFF.Location = New System.Drawing.Point(818, 37)
        Me.DebugButtonOFF.Name = "DebugButtonOFF"
        Me.DebugButtonOFF.PressedDepth = 10
        Me.DebugButtonOFF.ShadowDecoration.Enabled = True
        Me.DebugButtonOFF.ShadowDecoration.Parent = Me.DebugButtonOFF
        Me.DebugButtonOFF.Size = New System.Drawing.Size(72, 29)
        Me.DebugButtonOFF.TabIndex = 2
        Me.DebugButtonOFF.Text = "OFF"
        '
        'MatchConditions
        '
        Me.MatchConditions.AutoSize = True
        Me.MatchConditions.BackColor = System.Drawing.Color.Brown
        Me.Guna2Transition1.SetDecoration(Me.MatchConditions, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.MatchConditions.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MatchConditions.ForeColor = System.Drawing.SystemColors.Control
        Me.MatchConditions.Location = New System.Drawing.Point(11, 119)
        Me.MatchConditions.Name = "MatchConditions"
        Me.MatchConditions.Size = New System.Drawing.Size(185, 21)
        Me.MatchConditions.TabIndex = 4
        Me.MatchConditions.Text = "Master League Match Conditions"
        Me.MatchConditions.UseCompatibleTextRendering = True
        '
        'Sunny
        '
        Me.Sunny.CheckedState.Parent = Me.Sunny
        Me.Sunny.CustomImages.Parent = Me.Sunny
        Me.Guna2Transition1.SetDecoration(Me.Sunny, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Sunny.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Sunny.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Sunny.ForeColor = System.Drawing.Color.White
        Me.Sunny.HoverState.Parent = Me.Sunny
        Me.Sunny.Image = My.Resources.Resources.Sun
        Me.Sunny.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Sunny.ImageSize = New System.Drawing.Size(30, 30)
        Me.Sunny.Location = New System.Drawing.Point(569, 107)
        Me.Sunny.Name = "Sunny"
        Me.Sunny.ShadowDecoration.Parent = Me.Sunny
        Me.Sunny.Size = New System.Drawing.Size(127, 33)
        Me.Sunny.TabIndex = 5
        Me.Sunny.Text = "ALL SUNNY"
        Me.Sunny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Sunny.TextOffset = New System.Drawing.Point(3, 0)
        '
        'Night
        '
        Me.Night.CheckedState.Parent = Me.Night
        Me.Night.CustomImages.Parent = Me.Night
        Me.Guna2Transition1.SetDecoration(Me.Night, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Night.FillColor = System.Drawing.Color.Gray
        Me.Night.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Night.ForeColor = System.Drawing.Color.White
        Me.Night.HoverState.Parent = Me.Night
        Me.Night.Image = My.Resources.Resources.Night
        Me.Night.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Night.ImageSize = New System.Drawing.Size(30, 30)
        Me.Night.Location = New System.Drawing.Point(702, 107)
        Me.Night.Name = "Night"
        Me.Night.ShadowDecoration.Parent = Me.Night
        Me.Night.Size = New System.Drawing.Size(127, 33)
        Me.Night.TabIndex = 6
        Me.Night.Text = " ALL NIGHT"
        Me.Night.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Random
        '
        Me.Random.CheckedState.Parent = Me.Random
        Me.Random.CustomImages.Parent = Me.Random
        Me.Guna2Transition1.SetDecoration(Me.Random, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.Random.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Random.ForeColor = System.Drawing.Color.White
        Me.Random.HoverState.Parent = Me.Random
        Me.Random.Image = My.Resources.Resources.Night
        Me.Random.ImageAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.Random.ImageSize = New System.Drawing.Size(30, 30)
        Me.Random.Location = New System.Drawing.Point(835, 107)
        Me.Random.Name = "Random"
        Me.Random.ShadowDecoration.Parent = Me.Random
        Me.Random.Size = New System.Drawing.Size(127, 33)
        Me.Random.TabIndex = 7
        Me.Random.Text = " RANDOM"
        Me.Random.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DebugStatus
        '
        Me.DebugStatus.AutoSize = True
        Me.DebugStatus.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.DebugStatus, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DebugStatus.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DebugStatus.ForeColor = System.Drawing.SystemColors.Control
        Me.DebugStatus.Location = New System.Drawing.Point(111, 11)
        Me.DebugStatus.Name = "DebugStatus"
        Me.DebugStatus.Size = New System.Drawing.Size(15, 15)
        Me.DebugStatus.TabIndex = 8
        Me.DebugStatus.Text = "A"
        '
        'READO
        '
        Me.READO.AutoSize = True
        Me.READO.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Transition1.SetDecoration(Me.READO, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.READO.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.READO.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.READO.Location = New System.Drawing.Point(140, 11)
        Me.READO.Name = "READO"
        Me.READO.Size = New System.Drawing.Size(14, 15)
        Me.READO.TabIndex = 9
        Me.READO.Text = "B"
        '
        'DBGMODE
        '
        Me.DBGMODE.AutoSize = True
        Me.DBGMODE.BackColor = System.Drawing.Color.Gray
        Me.Guna2Transition1.SetDecoration(Me.DBGMODE, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DBGMODE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DBGMODE.ForeColor = System.Drawing.Color.Red
        Me.DBGMODE.Location = New System.Drawing.Point(18, 11)
        Me.DBGMODE.Name = "DBGMODE"
        Me.DBGMODE.Size = New System.Drawing.Size(75, 21)
        Me.DBGMODE.TabIndex = 10
        Me.DBGMODE.Text = "DBG_MODE :"
        Me.DBGMODE.UseCompatibleTextRendering = True
        '
        'EDITMODEPLAYERANIMATION
        '
        Me.EDITMODEPLAYERANIMATION.AutoSize = True
        Me.EDITMODEPLAYERANIMATION.BackColor = System.Drawing.Color.Brown
        Me.Guna2Transition1.SetDecoration(Me.EDITMODEPLAYERANIMATION, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.EDITMODEPLAYERANIMATION.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EDITMODEPLAYERANIMATION.ForeColor = System.Drawing.SystemColors.Control
        Me.EDITMODEPLAYERANIMATION.Location = New System.Drawing.Point(12, 80)
        Me.EDITMODEPLAYERANIMATION.Name = "EDITMODEPLAYERANIMATION"
        Me.EDITMODEPLAYERANIMATION.Size = New System.Drawing.Size(184, 21)
        Me.EDITMODEPLAYERANIMATION.TabIndex = 11
        Me.EDITMODEPLAYERANIMATION.Text = "EDIT MODE PLAYER ANIMATION"
        Me.EDITMODEPLAYERANIMATION.UseCompatibleTextRendering = True
        '
        'EDITANMION
        '
        Me.EDITANMION.CheckedState.Parent = Me.EDITANMION
        Me.EDITANMION.CustomImages.Parent = Me.EDITANMION
        Me.Guna2Transition1.SetDecoration(Me.EDITANMION, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.EDITANMION.FillColor = System.Drawing.Color.FromArgb(CType(CType(79, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.EDITANMION.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EDITANMION.ForeColor = System.Drawing.Color.White
        Me.EDITANMION.HoverState.Parent = Me.EDITANMION
        Me.EDITANMION.Location = New System.Drawing.Point(890, 72)
        Me.EDITANMION.Name = "EDITANMION"
        Me.EDITANMION.PressedDepth = 10
        Me.EDITANMION.ShadowDecoration.Enabled = True
        Me.EDITANMION.ShadowDecoration.Parent = Me.EDITANMION
        Me.EDITANMION.Size = New System.Drawing.Size(72, 29)
        Me.EDITANMION.TabIndex = 13
        Me.EDITANMION.Text = "ON"
        '
        'EDITANMIOFF
        '
        Me.EDITANMIOFF.CheckedState.Parent = Me.EDITANMIOFF
        Me.EDITANMIOFF.CustomImages.Parent = Me.EDITANMIOFF
        Me.Guna2Transition1.SetDecoration(Me.EDITANMIOFF, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.EDITANMIOFF.FillColor = System.Drawing.Color.DimGray
        Me.EDITANMIOFF.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.EDITANMIOFF.ForeColor = System.Drawing.Color.White
        Me.EDITANMIOFF.HoverState.Parent = Me.EDITANMIOFF
        Me.EDITANMIOFF.Location = New System.Drawing.Point(818, 72)
        Me.EDITANMIOFF.Name = "EDITANMIOFF"
        Me.EDITANMIOFF.PressedDepth = 10
        Me.EDITANMIOFF.ShadowDecoration.Enabled = True
        Me.EDITANMIOFF.ShadowDecoration.Parent = Me.EDITANMIOFF
        Me.EDITANMIOFF.Size = New System.Drawing.Size(72, 29)
        Me.EDITANMIOFF.TabIndex = 12
        Me.EDITANMIOFF.Text = "OFF"
        '
        'OthersForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(996, 443)
        Me.Controls.Add(Me.EDITANMION)
        Me.Controls.Add(Me.EDITANMIOFF)
        Me.Controls.Add(Me.EDITMODEPLAYERANIMATION)
        Me.Controls.Add(Me.DBGMODE)
        Me.Controls.Add(Me.READO)
        Me.Controls.Add(Me.DebugStatus)
        Me.Controls.Add(Me.Random)
        Me.Controls.Add(Me.Night)
        Me.Controls.Add(Me.Sunny)
        Me.Controls.Add(Me.MatchConditions)
        Me.Controls.Add(Me.DebugButtonON)
        Me.Controls.Add(Me.DebugButtonOFF)
        Me.Controls.Add(Me.GamePlanStuck)
        Me.Guna2Transition1.SetDecoration(Me, Guna.UI2.AnimatorNS.DecorationType.None)
        Me.DoubleBuffered = True
        Me.Name = "OthersForm"
        Me.Text = "StartScreenForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Guna2Transition1 As Guna.UI2.WinForms.Guna2Transition
    Friend WithEvents Guna2AnimateWindow1 As Guna.UI2.WinForms.Guna2AnimateWindow
    Friend WithEvents GamePlanStuck As Guna.UI.WinForms.GunaLabel
    Friend WithEvents DebugButtonON As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DebugButtonOFF As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents MatchConditions As Guna.UI.WinForms.GunaLabel
    Friend WithEvents Sunny As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Night As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents Random As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents DebugStatus As Guna.UI.WinForms.GunaLabel
    Friend WithEvents READO As Guna.UI.WinForms.GunaLabel
    Friend WithEvents DBGMODE As Guna.UI.WinForms.GunaLabel
    Friend WithEvents EDITMODEPLAYERANIMATION As Guna.UI.WinForms.GunaLabel
    Friend WithEvents EDITANMION As Guna.UI2.WinForms.Guna2Button
    Friend WithEvents EDITANMIOFF As Guna.UI2.WinForms.Guna2Button
End Class
