Partial Class frmInvestigation
    Inherits System.Windows.Forms.Form

    Friend WithEvents cboGiardia As System.Windows.Forms.ComboBox
    Friend WithEvents cboEntamoeba As System.Windows.Forms.ComboBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents txtDelivaryDateTime As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents cboPrint As System.Windows.Forms.ComboBox
    Friend WithEvents cmdOut As System.Windows.Forms.Button
    Friend WithEvents dtpDate2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdClose2 As System.Windows.Forms.Button
    Friend WithEvents cmdPrint3 As System.Windows.Forms.Button
    Friend WithEvents cboUrobilinogen As System.Windows.Forms.ComboBox
    Friend WithEvents cboBilePigment As System.Windows.Forms.ComboBox
    Friend WithEvents cboBileSalt As System.Windows.Forms.ComboBox
    Friend WithEvents cboAcetoneBodies As System.Windows.Forms.ComboBox
    Friend WithEvents cboCrystals As System.Windows.Forms.ComboBox
    Friend WithEvents cboReaction3 As System.Windows.Forms.ComboBox
    Friend WithEvents PanelDrugs As System.Windows.Forms.Panel
    Friend WithEvents cboOrganism As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents cboCulture As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtR26 As System.Windows.Forms.TextBox
    Friend WithEvents txtR25 As System.Windows.Forms.TextBox
    Friend WithEvents txtR24 As System.Windows.Forms.TextBox
    Friend WithEvents txtR23 As System.Windows.Forms.TextBox
    Friend WithEvents txtR22 As System.Windows.Forms.TextBox
    Friend WithEvents txtR21 As System.Windows.Forms.TextBox
    Friend WithEvents txtR20 As System.Windows.Forms.TextBox
    Friend WithEvents txtR19 As System.Windows.Forms.TextBox
    Friend WithEvents txtR18 As System.Windows.Forms.TextBox
    Friend WithEvents txtR17 As System.Windows.Forms.TextBox
    Friend WithEvents txtR16 As System.Windows.Forms.TextBox
    Friend WithEvents txtR15 As System.Windows.Forms.TextBox
    Friend WithEvents txtR14 As System.Windows.Forms.TextBox
    Friend WithEvents txtR13 As System.Windows.Forms.TextBox
    Friend WithEvents txtR12 As System.Windows.Forms.TextBox
    Friend WithEvents txtR11 As System.Windows.Forms.TextBox
    Friend WithEvents txtR10 As System.Windows.Forms.TextBox
    Friend WithEvents txtR9 As System.Windows.Forms.TextBox
    Friend WithEvents txtR8 As System.Windows.Forms.TextBox
    Friend WithEvents txtR7 As System.Windows.Forms.TextBox
    Friend WithEvents txtR6 As System.Windows.Forms.TextBox
End Class
