<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Level_Up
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
        Me.components = New System.ComponentModel.Container
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lblLevel = New System.Windows.Forms.Label
        Me.FlashTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CloseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblGameComplete = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.White
        Me.lbl1.Location = New System.Drawing.Point(295, 119)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(428, 75)
        Me.lbl1.TabIndex = 44
        Me.lbl1.Text = "Block Buster"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.White
        Me.lbl2.Location = New System.Drawing.Point(360, 245)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(299, 75)
        Me.lbl2.TabIndex = 45
        Me.lbl2.Text = "Level Up"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.BackColor = System.Drawing.Color.Transparent
        Me.lbl3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.White
        Me.lbl3.Location = New System.Drawing.Point(411, 390)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(196, 75)
        Me.lbl3.TabIndex = 46
        Me.lbl3.Text = "Level"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLevel
        '
        Me.lblLevel.AutoSize = True
        Me.lblLevel.BackColor = System.Drawing.Color.Transparent
        Me.lblLevel.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLevel.ForeColor = System.Drawing.Color.White
        Me.lblLevel.Location = New System.Drawing.Point(475, 465)
        Me.lblLevel.Name = "lblLevel"
        Me.lblLevel.Size = New System.Drawing.Size(68, 75)
        Me.lblLevel.TabIndex = 47
        Me.lblLevel.Text = "0"
        Me.lblLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlashTimer
        '
        Me.FlashTimer.Enabled = True
        Me.FlashTimer.Interval = 400
        '
        'CloseTimer
        '
        Me.CloseTimer.Interval = 1000
        '
        'lblGameComplete
        '
        Me.lblGameComplete.AutoSize = True
        Me.lblGameComplete.BackColor = System.Drawing.Color.Transparent
        Me.lblGameComplete.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameComplete.ForeColor = System.Drawing.Color.White
        Me.lblGameComplete.Location = New System.Drawing.Point(314, 334)
        Me.lblGameComplete.Name = "lblGameComplete"
        Me.lblGameComplete.Size = New System.Drawing.Size(390, 56)
        Me.lblGameComplete.TabIndex = 48
        Me.lblGameComplete.Text = "Game Complete"
        Me.lblGameComplete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGameComplete.Visible = False
        '
        'Level_Up
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.Block_Buster.My.Resources.Resources.GUI_Block_Buster_final
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.lblGameComplete)
        Me.Controls.Add(Me.lblLevel)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Level_Up"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Buster | ALTETRO Software 2012"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents FlashTimer As System.Windows.Forms.Timer
    Friend WithEvents CloseTimer As System.Windows.Forms.Timer
    Friend WithEvents lblGameComplete As System.Windows.Forms.Label
End Class
