<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBookSearch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cmdSure = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.gridRegister = New System.Windows.Forms.DataGrid
        Me.Items = New System.Windows.Forms.LinkLabel
        Me.rdoAccessionNo = New System.Windows.Forms.RadioButton
        Me.rdoAuthor = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoPublisher = New System.Windows.Forms.RadioButton
        Me.rdoTittle = New System.Windows.Forms.RadioButton
        Me.cboSelect = New System.Windows.Forms.ComboBox
        Me.QryOutstandingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSOutstanding = New Soft.DSOutstanding
        Me.QryOutstandingTableAdapter = New Soft.DSOutstandingTableAdapters.QryOutstandingTableAdapter
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.QryOutstandingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSOutstanding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdSure
        '
        Me.cmdSure.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdSure.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSure.Location = New System.Drawing.Point(680, 24)
        Me.cmdSure.Name = "cmdSure"
        Me.cmdSure.Size = New System.Drawing.Size(92, 33)
        Me.cmdSure.TabIndex = 1025
        Me.cmdSure.Text = "Search"
        Me.cmdSure.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(680, 68)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(92, 33)
        Me.cmdExit.TabIndex = 1026
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'gridRegister
        '
        Me.gridRegister.BackColor = System.Drawing.SystemColors.Control
        Me.gridRegister.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridRegister.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRegister.CaptionVisible = False
        Me.gridRegister.DataMember = ""
        Me.gridRegister.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridRegister.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridRegister.Location = New System.Drawing.Point(13, 114)
        Me.gridRegister.Name = "gridRegister"
        Me.gridRegister.PreferredRowHeight = 30
        Me.gridRegister.ReadOnly = True
        Me.gridRegister.RowHeadersVisible = False
        Me.gridRegister.RowHeaderWidth = 15
        Me.gridRegister.Size = New System.Drawing.Size(773, 353)
        Me.gridRegister.TabIndex = 1027
        '
        'Items
        '
        Me.Items.ActiveLinkColor = System.Drawing.Color.Yellow
        Me.Items.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Items.DisabledLinkColor = System.Drawing.SystemColors.ButtonFace
        Me.Items.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Items.LinkColor = System.Drawing.Color.Red
        Me.Items.Location = New System.Drawing.Point(24, 451)
        Me.Items.Name = "Items"
        Me.Items.Size = New System.Drawing.Size(71, 16)
        Me.Items.TabIndex = 1031
        Me.Items.TabStop = True
        Me.Items.Text = "Items"
        '
        'rdoAccessionNo
        '
        Me.rdoAccessionNo.AutoSize = True
        Me.rdoAccessionNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAccessionNo.ForeColor = System.Drawing.Color.Black
        Me.rdoAccessionNo.Location = New System.Drawing.Point(122, 30)
        Me.rdoAccessionNo.Name = "rdoAccessionNo"
        Me.rdoAccessionNo.Size = New System.Drawing.Size(122, 20)
        Me.rdoAccessionNo.TabIndex = 1018
        Me.rdoAccessionNo.TabStop = True
        Me.rdoAccessionNo.Text = "Accession No"
        Me.rdoAccessionNo.UseVisualStyleBackColor = True
        '
        'rdoAuthor
        '
        Me.rdoAuthor.AutoSize = True
        Me.rdoAuthor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoAuthor.ForeColor = System.Drawing.Color.Black
        Me.rdoAuthor.Location = New System.Drawing.Point(24, 64)
        Me.rdoAuthor.Name = "rdoAuthor"
        Me.rdoAuthor.Size = New System.Drawing.Size(70, 20)
        Me.rdoAuthor.TabIndex = 1019
        Me.rdoAuthor.TabStop = True
        Me.rdoAuthor.Text = "Author"
        Me.rdoAuthor.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoPublisher)
        Me.GroupBox2.Controls.Add(Me.rdoAuthor)
        Me.GroupBox2.Controls.Add(Me.rdoAccessionNo)
        Me.GroupBox2.Controls.Add(Me.rdoTittle)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Green
        Me.GroupBox2.Location = New System.Drawing.Point(28, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(265, 99)
        Me.GroupBox2.TabIndex = 1023
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search By"
        '
        'rdoPublisher
        '
        Me.rdoPublisher.AutoSize = True
        Me.rdoPublisher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoPublisher.ForeColor = System.Drawing.Color.Black
        Me.rdoPublisher.Location = New System.Drawing.Point(122, 64)
        Me.rdoPublisher.Name = "rdoPublisher"
        Me.rdoPublisher.Size = New System.Drawing.Size(91, 20)
        Me.rdoPublisher.TabIndex = 1020
        Me.rdoPublisher.TabStop = True
        Me.rdoPublisher.Text = "Publisher"
        Me.rdoPublisher.UseVisualStyleBackColor = True
        '
        'rdoTittle
        '
        Me.rdoTittle.AutoSize = True
        Me.rdoTittle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoTittle.ForeColor = System.Drawing.Color.Black
        Me.rdoTittle.Location = New System.Drawing.Point(24, 30)
        Me.rdoTittle.Name = "rdoTittle"
        Me.rdoTittle.Size = New System.Drawing.Size(61, 20)
        Me.rdoTittle.TabIndex = 1017
        Me.rdoTittle.TabStop = True
        Me.rdoTittle.Text = "Tittle"
        Me.rdoTittle.UseVisualStyleBackColor = True
        '
        'cboSelect
        '
        Me.cboSelect.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.QryOutstandingBindingSource, "AccountName", True))
        Me.cboSelect.DropDownWidth = 500
        Me.cboSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSelect.FormattingEnabled = True
        Me.cboSelect.Location = New System.Drawing.Point(299, 39)
        Me.cboSelect.Name = "cboSelect"
        Me.cboSelect.Size = New System.Drawing.Size(368, 26)
        Me.cboSelect.TabIndex = 1033
        '
        'QryOutstandingBindingSource
        '
        Me.QryOutstandingBindingSource.DataMember = "QryOutstanding"
        Me.QryOutstandingBindingSource.DataSource = Me.DSOutstanding
        '
        'DSOutstanding
        '
        Me.DSOutstanding.DataSetName = "DSOutstanding"
        Me.DSOutstanding.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QryOutstandingTableAdapter
        '
        Me.QryOutstandingTableAdapter.ClearBeforeFill = True
        '
        'frmBookSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1284, 702)
        Me.Controls.Add(Me.gridRegister)
        Me.Controls.Add(Me.cboSelect)
        Me.Controls.Add(Me.Items)
        Me.Controls.Add(Me.cmdSure)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "frmBookSearch"
        Me.Text = "Book Search"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.gridRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.QryOutstandingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSOutstanding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdSure As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents gridRegister As System.Windows.Forms.DataGrid
    Friend WithEvents Items As System.Windows.Forms.LinkLabel
    Friend WithEvents rdoAccessionNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoAuthor As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoPublisher As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTittle As System.Windows.Forms.RadioButton
    Friend WithEvents cboSelect As System.Windows.Forms.ComboBox
    Friend WithEvents DSOutstanding As Soft.DSOutstanding
    Friend WithEvents QryOutstandingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryOutstandingTableAdapter As Soft.DSOutstandingTableAdapters.QryOutstandingTableAdapter
End Class
