<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PanelCBC As System.Windows.Forms.Panel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtHaemoglobin As System.Windows.Forms.TextBox
    Friend WithEvents txtHCT As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtMonocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtBasophils As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtAbnormalCells As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtLymphocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtEosinophils As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtLeucocytes As System.Windows.Forms.TextBox
    Friend WithEvents txtPlatelets As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtPolymorphs As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtErythorcytes As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMCV As System.Windows.Forms.TextBox
    Friend WithEvents txtMCH As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPCT As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtMPV As System.Windows.Forms.TextBox
    Friend WithEvents txtPDW As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMCHC As System.Windows.Forms.TextBox
    Friend WithEvents txtRDWCV As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtRDWSD As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PanelCBC = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPCT = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMPV = New System.Windows.Forms.TextBox
        Me.txtPDW = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMCHC = New System.Windows.Forms.TextBox
        Me.txtRDWCV = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtRDWSD = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMCV = New System.Windows.Forms.TextBox
        Me.txtMCH = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.txtHaemoglobin = New System.Windows.Forms.TextBox
        Me.txtHCT = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.txtMonocytes = New System.Windows.Forms.TextBox
        Me.txtBasophils = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.txtAbnormalCells = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.txtLymphocytes = New System.Windows.Forms.TextBox
        Me.txtEosinophils = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtLeucocytes = New System.Windows.Forms.TextBox
        Me.txtPlatelets = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtPolymorphs = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.txtErythorcytes = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.PanelCBC.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCBC
        '
        Me.PanelCBC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCBC.Controls.Add(Me.Label4)
        Me.PanelCBC.Controls.Add(Me.txtPCT)
        Me.PanelCBC.Controls.Add(Me.Label5)
        Me.PanelCBC.Controls.Add(Me.Label6)
        Me.PanelCBC.Controls.Add(Me.txtMPV)
        Me.PanelCBC.Controls.Add(Me.txtPDW)
        Me.PanelCBC.Controls.Add(Me.Label7)
        Me.PanelCBC.Controls.Add(Me.txtMCHC)
        Me.PanelCBC.Controls.Add(Me.txtRDWCV)
        Me.PanelCBC.Controls.Add(Me.Label8)
        Me.PanelCBC.Controls.Add(Me.txtRDWSD)
        Me.PanelCBC.Controls.Add(Me.Label9)
        Me.PanelCBC.Controls.Add(Me.Label1)
        Me.PanelCBC.Controls.Add(Me.Label2)
        Me.PanelCBC.Controls.Add(Me.txtMCV)
        Me.PanelCBC.Controls.Add(Me.txtMCH)
        Me.PanelCBC.Controls.Add(Me.Label79)
        Me.PanelCBC.Controls.Add(Me.Label80)
        Me.PanelCBC.Controls.Add(Me.txtHaemoglobin)
        Me.PanelCBC.Controls.Add(Me.txtHCT)
        Me.PanelCBC.Controls.Add(Me.Label82)
        Me.PanelCBC.Controls.Add(Me.txtMonocytes)
        Me.PanelCBC.Controls.Add(Me.txtBasophils)
        Me.PanelCBC.Controls.Add(Me.Label83)
        Me.PanelCBC.Controls.Add(Me.txtAbnormalCells)
        Me.PanelCBC.Controls.Add(Me.Label84)
        Me.PanelCBC.Controls.Add(Me.Label85)
        Me.PanelCBC.Controls.Add(Me.txtLymphocytes)
        Me.PanelCBC.Controls.Add(Me.txtEosinophils)
        Me.PanelCBC.Controls.Add(Me.Label87)
        Me.PanelCBC.Controls.Add(Me.Label88)
        Me.PanelCBC.Controls.Add(Me.Label89)
        Me.PanelCBC.Controls.Add(Me.txtLeucocytes)
        Me.PanelCBC.Controls.Add(Me.txtPlatelets)
        Me.PanelCBC.Controls.Add(Me.Label90)
        Me.PanelCBC.Controls.Add(Me.txtPolymorphs)
        Me.PanelCBC.Controls.Add(Me.Label91)
        Me.PanelCBC.Controls.Add(Me.Label92)
        Me.PanelCBC.Controls.Add(Me.Label93)
        Me.PanelCBC.Controls.Add(Me.txtErythorcytes)
        Me.PanelCBC.Controls.Add(Me.Label94)
        Me.PanelCBC.Location = New System.Drawing.Point(138, 79)
        Me.PanelCBC.Name = "PanelCBC"
        Me.PanelCBC.Size = New System.Drawing.Size(690, 393)
        Me.PanelCBC.TabIndex = 597
        Me.PanelCBC.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(373, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 18)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "PCT"
        '
        'txtPCT
        '
        Me.txtPCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPCT.Location = New System.Drawing.Point(482, 153)
        Me.txtPCT.Name = "txtPCT"
        Me.txtPCT.Size = New System.Drawing.Size(115, 20)
        Me.txtPCT.TabIndex = 76
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(373, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 18)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "PDW"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(373, 109)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 18)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "MPV"
        '
        'txtMPV
        '
        Me.txtMPV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMPV.Location = New System.Drawing.Point(482, 106)
        Me.txtMPV.Name = "txtMPV"
        Me.txtMPV.Size = New System.Drawing.Size(115, 20)
        Me.txtMPV.TabIndex = 72
        '
        'txtPDW
        '
        Me.txtPDW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPDW.Location = New System.Drawing.Point(482, 129)
        Me.txtPDW.Name = "txtPDW"
        Me.txtPDW.Size = New System.Drawing.Size(115, 20)
        Me.txtPDW.TabIndex = 73
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(373, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 18)
        Me.Label7.TabIndex = 66
        Me.Label7.Text = "MCHC"
        '
        'txtMCHC
        '
        Me.txtMCHC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCHC.Location = New System.Drawing.Point(482, 32)
        Me.txtMCHC.Name = "txtMCHC"
        Me.txtMCHC.Size = New System.Drawing.Size(115, 20)
        Me.txtMCHC.TabIndex = 69
        '
        'txtRDWCV
        '
        Me.txtRDWCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWCV.Location = New System.Drawing.Point(482, 56)
        Me.txtRDWCV.Name = "txtRDWCV"
        Me.txtRDWCV.Size = New System.Drawing.Size(115, 20)
        Me.txtRDWCV.TabIndex = 70
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(373, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 18)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "RDW-CV"
        '
        'txtRDWSD
        '
        Me.txtRDWSD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRDWSD.Location = New System.Drawing.Point(482, 80)
        Me.txtRDWSD.Name = "txtRDWSD"
        Me.txtRDWSD.Size = New System.Drawing.Size(115, 20)
        Me.txtRDWSD.TabIndex = 71
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(373, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 18)
        Me.Label9.TabIndex = 68
        Me.Label9.Text = "RDW-SD"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 346)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 18)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "MCH"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 18)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "MCV"
        '
        'txtMCV
        '
        Me.txtMCV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCV.Location = New System.Drawing.Point(189, 321)
        Me.txtMCV.Name = "txtMCV"
        Me.txtMCV.Size = New System.Drawing.Size(115, 20)
        Me.txtMCV.TabIndex = 62
        '
        'txtMCH
        '
        Me.txtMCH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMCH.Location = New System.Drawing.Point(189, 344)
        Me.txtMCH.Name = "txtMCH"
        Me.txtMCH.Size = New System.Drawing.Size(115, 20)
        Me.txtMCH.TabIndex = 63
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(31, 299)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(35, 18)
        Me.Label79.TabIndex = 61
        Me.Label79.Text = "HCT"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(31, 277)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(107, 18)
        Me.Label80.TabIndex = 60
        Me.Label80.Text = "HAEMOGLOBIN"
        '
        'txtHaemoglobin
        '
        Me.txtHaemoglobin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHaemoglobin.Location = New System.Drawing.Point(189, 274)
        Me.txtHaemoglobin.Name = "txtHaemoglobin"
        Me.txtHaemoglobin.Size = New System.Drawing.Size(115, 20)
        Me.txtHaemoglobin.TabIndex = 57
        '
        'txtHCT
        '
        Me.txtHCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHCT.Location = New System.Drawing.Point(189, 297)
        Me.txtHCT.Name = "txtHCT"
        Me.txtHCT.Size = New System.Drawing.Size(115, 20)
        Me.txtHCT.TabIndex = 58
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(31, 200)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(72, 18)
        Me.Label82.TabIndex = 48
        Me.Label82.Text = "Monocytes"
        '
        'txtMonocytes
        '
        Me.txtMonocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMonocytes.Location = New System.Drawing.Point(189, 200)
        Me.txtMonocytes.Name = "txtMonocytes"
        Me.txtMonocytes.Size = New System.Drawing.Size(115, 20)
        Me.txtMonocytes.TabIndex = 51
        '
        'txtBasophils
        '
        Me.txtBasophils.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBasophils.Location = New System.Drawing.Point(189, 224)
        Me.txtBasophils.Name = "txtBasophils"
        Me.txtBasophils.Size = New System.Drawing.Size(115, 20)
        Me.txtBasophils.TabIndex = 52
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(31, 226)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 18)
        Me.Label83.TabIndex = 49
        Me.Label83.Text = "Basophils"
        '
        'txtAbnormalCells
        '
        Me.txtAbnormalCells.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbnormalCells.Location = New System.Drawing.Point(189, 248)
        Me.txtAbnormalCells.Name = "txtAbnormalCells"
        Me.txtAbnormalCells.Size = New System.Drawing.Size(115, 20)
        Me.txtAbnormalCells.TabIndex = 53
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(31, 251)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(98, 18)
        Me.Label84.TabIndex = 50
        Me.Label84.Text = "Abnormal Cells"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(30, 153)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 18)
        Me.Label85.TabIndex = 42
        Me.Label85.Text = "Lymphocytes"
        '
        'txtLymphocytes
        '
        Me.txtLymphocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLymphocytes.Location = New System.Drawing.Point(188, 153)
        Me.txtLymphocytes.Name = "txtLymphocytes"
        Me.txtLymphocytes.Size = New System.Drawing.Size(115, 20)
        Me.txtLymphocytes.TabIndex = 45
        '
        'txtEosinophils
        '
        Me.txtEosinophils.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEosinophils.Location = New System.Drawing.Point(188, 177)
        Me.txtEosinophils.Name = "txtEosinophils"
        Me.txtEosinophils.Size = New System.Drawing.Size(115, 20)
        Me.txtEosinophils.TabIndex = 47
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(31, 176)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(75, 18)
        Me.Label87.TabIndex = 44
        Me.Label87.Text = "Eosinophils"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(16, 103)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(157, 21)
        Me.Label88.TabIndex = 41
        Me.Label88.Text = "Diff. W.B.C. Count"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(30, 57)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(75, 18)
        Me.Label89.TabIndex = 35
        Me.Label89.Text = "Leucocytes"
        '
        'txtLeucocytes
        '
        Me.txtLeucocytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeucocytes.Location = New System.Drawing.Point(188, 55)
        Me.txtLeucocytes.Name = "txtLeucocytes"
        Me.txtLeucocytes.Size = New System.Drawing.Size(115, 20)
        Me.txtLeucocytes.TabIndex = 38
        '
        'txtPlatelets
        '
        Me.txtPlatelets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlatelets.Location = New System.Drawing.Point(188, 80)
        Me.txtPlatelets.Name = "txtPlatelets"
        Me.txtPlatelets.Size = New System.Drawing.Size(115, 20)
        Me.txtPlatelets.TabIndex = 39
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(30, 82)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(60, 18)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "Platelets"
        '
        'txtPolymorphs
        '
        Me.txtPolymorphs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPolymorphs.Location = New System.Drawing.Point(188, 129)
        Me.txtPolymorphs.Name = "txtPolymorphs"
        Me.txtPolymorphs.Size = New System.Drawing.Size(115, 20)
        Me.txtPolymorphs.TabIndex = 40
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(30, 129)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(75, 18)
        Me.Label91.TabIndex = 37
        Me.Label91.Text = "Polymorphs"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Maroon
        Me.Label92.Location = New System.Drawing.Point(297, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(99, 23)
        Me.Label92.TabIndex = 34
        Me.Label92.Text = "CBC Report"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(30, 32)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(86, 18)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "Erythrocytes"
        '
        'txtErythorcytes
        '
        Me.txtErythorcytes.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtErythorcytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErythorcytes.Location = New System.Drawing.Point(188, 30)
        Me.txtErythorcytes.Name = "txtErythorcytes"
        Me.txtErythorcytes.Size = New System.Drawing.Size(115, 20)
        Me.txtErythorcytes.TabIndex = 24
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Comic Sans MS", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(13, 11)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(94, 21)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "Total Count"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 572)
        Me.Controls.Add(Me.PanelCBC)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.PanelCBC.ResumeLayout(False)
        Me.PanelCBC.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
