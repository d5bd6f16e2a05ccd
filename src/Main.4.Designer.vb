Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbF16dis As CheckBox
    Friend WithEvents cbF15dis As CheckBox
    Friend WithEvents cbF14dis As CheckBox
    Friend WithEvents cbF13dis As CheckBox
    Friend WithEvents cbF12dis As CheckBox
    Friend WithEvents cbF11dis As CheckBox
    Friend WithEvents cbF10dis As CheckBox
    Friend WithEvents cbF9dis As CheckBox
    Friend WithEvents cbF8dis As CheckBox
    Friend WithEvents cbF7dis As CheckBox
    Friend WithEvents cbF6dis As CheckBox
    Friend WithEvents cbF5dis As CheckBox
    Friend WithEvents cbF4dis As CheckBox
    Friend WithEvents cbF3dis As CheckBox
    Friend WithEvents cbF2dis As CheckBox
    Friend WithEvents cbF1dis As CheckBox
    Friend WithEvents pF16c As Panel
    Friend WithEvents rbF16c_2 As RadioButton
    Friend WithEvents rbF16c_1 As RadioButton
    Friend WithEvents pF15c As Panel
    Friend WithEvents rbF15c_2 As RadioButton
    Friend WithEvents rbF15c_1 As RadioButton
    Friend WithEvents pF14c As Panel
    Friend WithEvents rbF14c_2 As RadioButton
    Friend WithEvents rbF14c_1 As RadioButton
    Friend WithEvents pF13c As Panel
    Friend WithEvents rbF13c_2 As RadioButton
    Friend WithEvents rbF13c_1 As RadioButton
    Friend WithEvents pF12c As Panel
    Friend WithEvents rbF12c_2 As RadioButton
    Friend WithEvents rbF12c_1 As RadioButton
    Friend WithEvents pF11c As Panel
    Friend WithEvents rbF11c_2 As RadioButton
    Friend WithEvents rbF11c_1 As RadioButton
    Friend WithEvents pF10c As Panel
    Friend WithEvents rbF10c_2 As RadioButton
    Friend WithEvents rbF10c_1 As RadioButton
    Friend WithEvents pF9c As Panel
    Friend WithEvents rbF9c_2 As RadioButton
    Friend WithEvents rbF9c_1 As RadioButton
    Friend WithEvents lbF16 As Label
    Friend WithEvents lbF15 As Label
    Friend WithEvents lbF14 As Label
    Friend WithEvents lbF13 As Label


End Class
