Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents mtbF3 As MaskedTextBox
    Friend WithEvents mtbF2 As MaskedTextBox
    Friend WithEvents mtbF1 As MaskedTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents mtbL5 As MaskedTextBox
    Friend WithEvents mtbL4 As MaskedTextBox
    Friend WithEvents mtbL3 As MaskedTextBox
    Friend WithEvents mtbL2 As MaskedTextBox
    Friend WithEvents mtbL1 As MaskedTextBox
    Friend WithEvents mtbB5 As MaskedTextBox
    Friend WithEvents mtbB4 As MaskedTextBox
    Friend WithEvents mtbB3 As MaskedTextBox
    Friend WithEvents mtbB2 As MaskedTextBox
    Friend WithEvents mtbB1 As MaskedTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents TimerGetSettings As Timer
    Friend WithEvents cbxHeartbeat As CheckBox
    Friend WithEvents mtbHB As MaskedTextBox
    Friend WithEvents lbHB As Label
End Class
