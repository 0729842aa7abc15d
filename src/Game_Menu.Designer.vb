<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Game_Menu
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnNewGame = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnLoadGame = New System.Windows.Forms.Label()
        Me.btnCredits = New System.Windows.Forms.Label()
        Me.btnVisitWebsite = New System.Windows.Forms.Label()
        Me.btnInstructions = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(295, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(428, 75)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Block Buster"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnNewGame
        '
        Me.btnNewGame.AutoSize = True
        Me.btnNewGame.BackColor = System.Drawing.Color.Transparent
        Me.btnNewGame.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGame.ForeColor = System.Drawing.Color.White
        Me.btnNewGame.Location = New System.Drawing.Point(427, 317)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(164, 34)
        Me.btnNewGame.TabIndex = 40
        Me.btnNewGame.Text = "New Game"
        Me.btnNewGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(498, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 16)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "by"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(461, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 16)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "ALTETRO Software"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnLoadGame
        '
        Me.btnLoadGame.AutoSize = True
        Me.btnLoadGame.BackColor = System.Drawing.Color.Transparent
        Me.btnLoadGame.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadGame.ForeColor = System.Drawing.Color.White
        Me.btnLoadGame.Location = New System.Drawing.Point(422, 384)
        Me.btnLoadGame.Name = "btnLoadGame"
        Me.btnLoadGame.Size = New System.Drawing.Size(174, 34)
        Me.btnLoadGame.TabIndex = 46
        Me.btnLoadGame.Text = "Load Game"
        Me.btnLoadGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCredits
        '
        Me.btnCredits.AutoSize = True
        Me.btnCredits.BackColor = System.Drawing.Color.Transparent
        Me.btnCredits.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCredits.ForeColor = System.Drawing.Color.White
        Me.btnCredits.Location = New System.Drawing.Point(452, 451)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.Size = New System.Drawing.Size(115, 34)
        Me.btnCredits.TabIndex = 47
        Me.btnCredits.Text = "Credits"
        Me.btnCredits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnVisitWebsite
        '
        Me.btnVisitWebsite.AutoSize = True
        Me.btnVisitWebsite.BackColor = System.Drawing.Color.Transparent
        Me.btnVisitWebsite.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisitWebsite.ForeColor = System.Drawing.Color.White
        Me.btnVisitWebsite.Location = New System.Drawing.Point(422, 585)
        Me.btnVisitWebsite.Name = "btnVisitWebsite"
        Me.btnVisitWebsite.Size = New System.Drawing.Size(193, 34)
        Me.btnVisitWebsite.TabIndex = 48
        Me.btnVisitWebsite.Text = "Visit Website"
        Me.btnVisitWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnInstructions
        '
        Me.btnInstructions.AutoSize = True
        Me.btnInstructions.BackColor = System.Drawing.Color.Transparent
        Me.btnInstructions.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInstructions.ForeColor = System.Drawing.Color.White
        Me.btnInstructions.Location = New System.Drawing.Point(422, 518)
        Me.btnInstructions.Name = "btnInstructions"
        Me.btnInstructions.Size = New System.Drawing.Size(182, 34)
        Me.btnInstructions.TabIndex = 49
        Me.btnInstructions.Text = "Instructions"
        Me.btnInstructions.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Game_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BackgroundImage = My.Resources.game_over_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.btnInstructions)
        Me.Controls.Add(Me.btnVisitWebsite)
        Me.Controls.Add(Me.btnCredits)
        Me.Controls.Add(Me.btnLoadGame)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnNewGame)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Game_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Buster | ALTETRO Software 2012"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnNewGame As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnLoadGame As System.Windows.Forms.Label
    Friend WithEvents btnCredits As System.Windows.Forms.Label
    Friend WithEvents btnVisitWebsite As System.Windows.Forms.Label
    Friend WithEvents btnInstructions As System.Windows.Forms.Label
End Class
