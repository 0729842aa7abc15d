<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Instructions
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Instructions))
        Me.lblHowToPlay = New System.Windows.Forms.Label()
        Me.rtbGameInstructions = New System.Windows.Forms.RichTextBox()
        Me.lblExit = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblHowToPlay
        '
        Me.lblHowToPlay.AutoSize = True
        Me.lblHowToPlay.BackColor = System.Drawing.Color.Transparent
        Me.lblHowToPlay.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHowToPlay.ForeColor = System.Drawing.Color.White
        Me.lblHowToPlay.Location = New System.Drawing.Point(416, 59)
        Me.lblHowToPlay.Name = "lblHowToPlay"
        Me.lblHowToPlay.Size = New System.Drawing.Size(186, 34)
        Me.lblHowToPlay.TabIndex = 41
        Me.lblHowToPlay.Text = "How To Play"
        Me.lblHowToPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'rtbGameInstructions
        '
        Me.rtbGameInstructions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rtbGameInstructions.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbGameInstructions.Location = New System.Drawing.Point(261, 132)
        Me.rtbGameInstructions.Name = "rtbGameInstructions"
        Me.rtbGameInstructions.ReadOnly = True
        Me.rtbGameInstructions.Size = New System.Drawing.Size(479, 480)
        Me.rtbGameInstructions.TabIndex = 42
        Me.rtbGameInstructions.TabStop = False
        Me.rtbGameInstructions.Text = resources.GetString("rtbGameInstructions.Text")
        '
        'lblExit
        '
        Me.lblExit.AutoSize = True
        Me.lblExit.BackColor = System.Drawing.Color.Transparent
        Me.lblExit.Font = New System.Drawing.Font("Arial", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExit.ForeColor = System.Drawing.Color.White
        Me.lblExit.Location = New System.Drawing.Point(475, 636)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(68, 34)
        Me.lblExit.TabIndex = 43
        Me.lblExit.Text = "Exit"
        Me.lblExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Instructions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.game_over_2
        Me.ClientSize = New System.Drawing.Size(1018, 744)
        Me.Controls.Add(Me.lblExit)
        Me.Controls.Add(Me.rtbGameInstructions)
        Me.Controls.Add(Me.lblHowToPlay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Instructions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Buster | Northwind Studio 2012"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHowToPlay As System.Windows.Forms.Label
    Friend WithEvents rtbGameInstructions As System.Windows.Forms.RichTextBox
    Friend WithEvents lblExit As System.Windows.Forms.Label
End Class
