<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoPlay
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
        Me.FastModeKnob = New System.Windows.Forms.PictureBox
        Me.SoundKnob = New System.Windows.Forms.PictureBox
        Me.AutoPlaySpeedSlider = New System.Windows.Forms.TrackBar
        Me.AutoPlayNumberLabel = New System.Windows.Forms.Label
        Me.AutoCreditsLabel = New System.Windows.Forms.Label
        Me.AutoBetLabel = New System.Windows.Forms.Label
        Me.AutoCancelButton = New System.Windows.Forms.PictureBox
        Me.AutoStartButton = New System.Windows.Forms.PictureBox
        CType(Me.FastModeKnob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundKnob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoPlaySpeedSlider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoCancelButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoStartButton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FastModeKnob
        '
        Me.FastModeKnob.BackColor = System.Drawing.Color.Transparent
        Me.FastModeKnob.BackgroundImage = My.Resources.Resources.onoffbutton_copy
        Me.FastModeKnob.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FastModeKnob.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FastModeKnob.Location = New System.Drawing.Point(93, 184)
        Me.FastModeKnob.Name = "FastModeKnob"
        Me.FastModeKnob.Size = New System.Drawing.Size(27, 19)
        Me.FastModeKnob.TabIndex = 1
        Me.FastModeKnob.TabStop = False
        '
        'SoundKnob
        '
        Me.SoundKnob.BackColor = System.Drawing.Color.Transparent
        Me.SoundKnob.BackgroundImage = My.Resources.Resources.onoffbutton_copy
        Me.SoundKnob.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SoundKnob.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundKnob.Location = New System.Drawing.Point(93, 242)
        Me.SoundKnob.Name = "SoundKnob"
        Me.SoundKnob.Size = New System.Drawing.Size(27, 19)
        Me.SoundKnob.TabIndex = 2
        Me.SoundKnob.TabStop = False
        '
        'AutoPlaySpeedSlider
        '
        Me.AutoPlaySpeedSlider.AutoSize = False
        Me.AutoPlaySpeedSlider.BackColor = System.Drawing.Color.MidnightBlue
        Me.AutoPlaySpeedSlider.Location = New System.Drawing.Point(45, 101)
        Me.AutoPlaySpeedSlider.Name = "AutoPlaySpeedSlider"
        Me.AutoPlaySpeedSlider.Size = New System.Drawing.Size(353, 33)
        Me.AutoPlaySpeedSlider.TabIndex = 3
        '
        'AutoPlayNumberLabel
        '
        Me.AutoPlayNumberLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoPlayNumberLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoPlayNumberLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AutoPlayNumberLabel.Location = New System.Drawing.Point(316, 176)
        Me.AutoPlayNumberLabel.Name = "AutoPlayNumberLabel"
        Me.AutoPlayNumberLabel.Size = New System.Drawing.Size(81, 15)
        Me.AutoPlayNumberLabel.TabIndex = 4
        Me.AutoPlayNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoCreditsLabel
        '
        Me.AutoCreditsLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoCreditsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoCreditsLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AutoCreditsLabel.Location = New System.Drawing.Point(315, 207)
        Me.AutoCreditsLabel.Name = "AutoCreditsLabel"
        Me.AutoCreditsLabel.Size = New System.Drawing.Size(81, 15)
        Me.AutoCreditsLabel.TabIndex = 5
        Me.AutoCreditsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoBetLabel
        '
        Me.AutoBetLabel.BackColor = System.Drawing.Color.Transparent
        Me.AutoBetLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoBetLabel.ForeColor = System.Drawing.Color.Black
        Me.AutoBetLabel.Location = New System.Drawing.Point(357, 145)
        Me.AutoBetLabel.Name = "AutoBetLabel"
        Me.AutoBetLabel.Size = New System.Drawing.Size(33, 19)
        Me.AutoBetLabel.TabIndex = 6
        Me.AutoBetLabel.Text = "4"
        Me.AutoBetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AutoCancelButton
        '
        Me.AutoCancelButton.BackColor = System.Drawing.Color.Transparent
        Me.AutoCancelButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoCancelButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoCancelButton.Location = New System.Drawing.Point(178, 234)
        Me.AutoCancelButton.Margin = New System.Windows.Forms.Padding(0)
        Me.AutoCancelButton.Name = "AutoCancelButton"
        Me.AutoCancelButton.Size = New System.Drawing.Size(112, 33)
        Me.AutoCancelButton.TabIndex = 7
        Me.AutoCancelButton.TabStop = False
        '
        'AutoStartButton
        '
        Me.AutoStartButton.BackColor = System.Drawing.Color.Transparent
        Me.AutoStartButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AutoStartButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AutoStartButton.Location = New System.Drawing.Point(296, 234)
        Me.AutoStartButton.Margin = New System.Windows.Forms.Padding(0)
        Me.AutoStartButton.Name = "AutoStartButton"
        Me.AutoStartButton.Size = New System.Drawing.Size(112, 33)
        Me.AutoStartButton.TabIndex = 8
        Me.AutoStartButton.TabStop = False
        '
        'frmAutoPlay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.autoplayback
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(450, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.AutoStartButton)
        Me.Controls.Add(Me.AutoCancelButton)
        Me.Controls.Add(Me.AutoBetLabel)
        Me.Controls.Add(Me.AutoCreditsLabel)
        Me.Controls.Add(Me.AutoPlayNumberLabel)
        Me.Controls.Add(Me.AutoPlaySpeedSlider)
        Me.Controls.Add(Me.SoundKnob)
        Me.Controls.Add(Me.FastModeKnob)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAutoPlay"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmAutoPlay"
        CType(Me.FastModeKnob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SoundKnob, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoPlaySpeedSlider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoCancelButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoStartButton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FastModeKnob As System.Windows.Forms.PictureBox
    Friend WithEvents SoundKnob As System.Windows.Forms.PictureBox
    Friend WithEvents AutoPlaySpeedSlider As System.Windows.Forms.TrackBar
    Friend WithEvents AutoPlayNumberLabel As System.Windows.Forms.Label
    Friend WithEvents AutoCreditsLabel As System.Windows.Forms.Label
    Friend WithEvents AutoBetLabel As System.Windows.Forms.Label
    Friend WithEvents AutoCancelButton As System.Windows.Forms.PictureBox
    Friend WithEvents AutoStartButton As System.Windows.Forms.PictureBox
End Class
