Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtR5 As System.Windows.Forms.TextBox
    Friend WithEvents txtR4 As System.Windows.Forms.TextBox
    Friend WithEvents txtR3 As System.Windows.Forms.TextBox
    Friend WithEvents txtR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents cbo26 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo25 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo24 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo23 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo22 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo21 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo20 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo19 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo18 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo17 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo16 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo15 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo14 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo13 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo12 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo11 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo10 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo9 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txt24 As System.Windows.Forms.TextBox
    Friend WithEvents txt25 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txt23 As System.Windows.Forms.TextBox
    Friend WithEvents txt26 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txt20 As System.Windows.Forms.TextBox
End Class
