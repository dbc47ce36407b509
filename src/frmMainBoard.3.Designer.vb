Partial Class frmMainBoard
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumberBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents NumberBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents SpotsMarkedLabel As System.Windows.Forms.Label
    Friend WithEvents SpotsHitLabel As System.Windows.Forms.Label
    Friend WithEvents SpeedControl As System.Windows.Forms.TrackBar
    Friend WithEvents KenoReturnLabel As System.Windows.Forms.Label
    Friend WithEvents CardsDealtLabel As System.Windows.Forms.Label
    Friend WithEvents AutoPlayButton As System.Windows.Forms.Button
End Class
