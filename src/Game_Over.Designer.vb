<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game_Over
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
        Me.lblGameOver = New System.Windows.Forms.Label()
        Me.lblReturnToMenu = New System.Windows.Forms.Label()
        Me.btn_GameMenu = New System.Windows.Forms.Button()
        Me.FlashTimer = New System.Windows.Forms.Timer(Me.components)
        Me.lblBlockBuster = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblGameOver
        '
        Me.lblGameOver.AutoSize = True
        Me.lblGameOver.BackColor = System.Drawing.Color.Transparent
        Me.lblGameOver.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGameOver.ForeColor = System.Drawing.Color.White
        Me.lblGameOver.Location = New System.Drawing.Point(323, 249)
        Me.lblGameOver.Name = "lblGameOver"
        Me.lblGameOver.Size = New System.Drawing.Size(375, 75)
        Me.lblGameOver.TabIndex = 38
        Me.lblGameOver.Text = "Game Over"
        Me.lblGameOver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblReturnToMenu
        '
        Me.lblReturnToMenu.AutoSize = True
        Me.lblReturnToMenu.BackColor = System.Drawing.Color.Transparent
        Me.lblReturnToMenu.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturnToMenu.ForeColor = System.Drawing.Color.White
        Me.lblReturnToMenu.Location = New System.Drawing.Point(401, 443)
        Me.lblReturnToMenu.Name = "lblReturnToMenu"
        Me.lblReturnToMenu.Size = New System.Drawing.Size(217, 22)
        Me.lblReturnToMenu.TabIndex = 41
        Me.lblReturnToMenu.Text = "Return To Game Menu"
        Me.lblReturnToMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_GameMenu
        '
        Me.btn_GameMenu.Location = New System.Drawing.Point(445, 468)
        Me.btn_GameMenu.Name = "btn_GameMenu"
        Me.btn_GameMenu.Size = New System.Drawing.Size(129, 32)
        Me.btn_GameMenu.TabIndex = 42
        Me.btn_GameMenu.UseVisualStyleBackColor = True
        '
        'FlashTimer
        '
        Me.FlashTimer.Interval = 400
        '
        'lblBlockBuster
        '
        Me.lblBlockBuster.AutoSize = True
        Me.lblBlockBuster.BackColor = System.Drawing.Color.Transparent
        Me.lblBlockBuster.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBlockBuster.ForeColor = System.Drawing.Color.White
        Me.lblBlockBuster.Location = New System.Drawing.Point(295, 71)
        Me.lblBlockBuster.Name = "lblBlockBuster"
        Me.lblBlockBuster.Size = New System.Drawing.Size(428, 75)
        Me.lblBlockBuster.TabIndex = 43
        Me.lblBlockBuster.Text = "Block Buster"
        Me.lblBlockBuster.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Game_Over
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.game_over_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.lblBlockBuster)
        Me.Controls.Add(Me.btn_GameMenu)
        Me.Controls.Add(Me.lblReturnToMenu)
        Me.Controls.Add(Me.lblGameOver)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Game_Over"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Buster | Northwind Studio"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGameOver As System.Windows.Forms.Label
    Friend WithEvents lblReturnToMenu As System.Windows.Forms.Label
    Friend WithEvents btn_GameMenu As System.Windows.Forms.Button
    Friend WithEvents FlashTimer As System.Windows.Forms.Timer
    Friend WithEvents lblBlockBuster As System.Windows.Forms.Label
End Class
