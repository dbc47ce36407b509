<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SoundEnabledOff = New System.Windows.Forms.RadioButton
        Me.SoundEnabledOn = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PayScaleControl = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1.SuspendLayout()
        CType(Me.PayScaleControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SoundEnabledOff)
        Me.GroupBox1.Controls.Add(Me.SoundEnabledOn)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Silver
        Me.GroupBox1.Location = New System.Drawing.Point(12, 213)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(55, 70)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sound"
        '
        'SoundEnabledOff
        '
        Me.SoundEnabledOff.AutoSize = True
        Me.SoundEnabledOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundEnabledOff.Location = New System.Drawing.Point(12, 43)
        Me.SoundEnabledOff.Name = "SoundEnabledOff"
        Me.SoundEnabledOff.Size = New System.Drawing.Size(39, 17)
        Me.SoundEnabledOff.TabIndex = 3
        Me.SoundEnabledOff.TabStop = True
        Me.SoundEnabledOff.Text = "Off"
        Me.SoundEnabledOff.UseVisualStyleBackColor = True
        '
        'SoundEnabledOn
        '
        Me.SoundEnabledOn.AutoSize = True
        Me.SoundEnabledOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SoundEnabledOn.Location = New System.Drawing.Point(12, 20)
        Me.SoundEnabledOn.Name = "SoundEnabledOn"
        Me.SoundEnabledOn.Size = New System.Drawing.Size(39, 17)
        Me.SoundEnabledOn.TabIndex = 2
        Me.SoundEnabledOn.TabStop = True
        Me.SoundEnabledOn.Text = "On"
        Me.SoundEnabledOn.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Location = New System.Drawing.Point(250, 250)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 31)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Location = New System.Drawing.Point(86, 250)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 31)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Exit Game"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PayScaleControl
        '
        Me.PayScaleControl.BackColor = System.Drawing.Color.Black
        Me.PayScaleControl.Location = New System.Drawing.Point(9, 9)
        Me.PayScaleControl.Margin = New System.Windows.Forms.Padding(0)
        Me.PayScaleControl.Name = "PayScaleControl"
        Me.PayScaleControl.Size = New System.Drawing.Size(360, 190)
        Me.PayScaleControl.TabIndex = 5
        Me.PayScaleControl.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LinkLabel1.Location = New System.Drawing.Point(159, 213)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(126, 13)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Example Software Website"
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(377, 296)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PayScaleControl)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Keno Options Menu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PayScaleControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SoundEnabledOff As System.Windows.Forms.RadioButton
    Friend WithEvents SoundEnabledOn As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PayScaleControl As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
