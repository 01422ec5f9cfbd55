<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMultiSelector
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
        Me.grdSelector = New System.Windows.Forms.DataGridView()
        Me.txtSelector = New System.Windows.Forms.TextBox()
        Me.lblSelector = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDiscard = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colModule = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbItems = New System.Windows.Forms.ComboBox()
        CType(Me.grdSelector, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdSelector
        '
        Me.grdSelector.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSelector.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PKey, Me.colSelect, Me.colModule, Me.colDescription})
        Me.grdSelector.Location = New System.Drawing.Point(15, 92)
        Me.grdSelector.MultiSelect = False
        Me.grdSelector.Name = "grdSelector"
        Me.grdSelector.RowHeadersVisible = False
        Me.grdSelector.Size = New System.Drawing.Size(487, 220)
        Me.grdSelector.TabIndex = 0
        Me.grdSelector.Visible = False
        '
        'txtSelector
        '
        Me.txtSelector.Location = New System.Drawing.Point(15, 27)
        Me.txtSelector.Multiline = True
        Me.txtSelector.Name = "txtSelector"
        Me.txtSelector.ReadOnly = True
        Me.txtSelector.Size = New System.Drawing.Size(487, 59)
        Me.txtSelector.TabIndex = 1
        '
        'lblSelector
        '
        Me.lblSelector.AutoSize = True
        Me.lblSelector.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelector.Location = New System.Drawing.Point(12, 9)
        Me.lblSelector.Name = "lblSelector"
        Me.lblSelector.Size = New System.Drawing.Size(276, 15)
        Me.lblSelector.TabIndex = 2
        Me.lblSelector.Text = "Check the items to select items from grid.."
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(344, 321)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(68, 24)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDiscard
        '
        Me.btnDiscard.Location = New System.Drawing.Point(418, 321)
        Me.btnDiscard.Name = "btnDiscard"
        Me.btnDiscard.Size = New System.Drawing.Size(68, 24)
        Me.btnDiscard.TabIndex = 4
        Me.btnDiscard.Text = "&Discard"
        Me.btnDiscard.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(251, 321)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(68, 24)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(15, 324)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(230, 20)
        Me.TextBox1.TabIndex = 6
        '
        'PKey
        '
        Me.PKey.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.PKey.Frozen = True
        Me.PKey.HeaderText = "PKey"
        Me.PKey.Name = "PKey"
        Me.PKey.ReadOnly = True
        Me.PKey.Visible = False
        Me.PKey.Width = 38
        '
        'colSelect
        '
        Me.colSelect.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colSelect.Frozen = True
        Me.colSelect.HeaderText = "Select?"
        Me.colSelect.Name = "colSelect"
        Me.colSelect.Visible = False
        Me.colSelect.Width = 49
        '
        'colModule
        '
        Me.colModule.Frozen = True
        Me.colModule.HeaderText = "Module"
        Me.colModule.Name = "colModule"
        Me.colModule.ReadOnly = True
        Me.colModule.Width = 150
        '
        'colDescription
        '
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.ReadOnly = True
        Me.colDescription.Width = 250
        '
        'cmbItems
        '
        Me.cmbItems.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbItems.FormattingEnabled = True
        Me.cmbItems.Items.AddRange(New Object() {"Alan Parker", "Andrew Adamson, Vicky Jenson", "Ben Stiller", "Brad Anderson", "Danny Boyle", "Darren Aronofsky", "David Cronenberg", "Edgar Wright", "Edward Zwick", "Edward Zwick", "Edward Zwick", "Edward Zwick", "Frank Oz", "Gaspar Noé", "Gus Van Sant", "Jessie Nelson", "Joe Johnston", "John Madden", "Kevin Macdonald", "Lars von Trier", "Lasse Hallström", "Majid Majidi", "Marc Forster", "Mary Harron", "Quentin Tarantino", "Sam Mendes", "Sam Mendes", "Sam Mendes", "Sam Raimi", "Steven Spielberg", "Steven Spielberg", "Todd Phillips", "Tony Kaye"})
        Me.cmbItems.Location = New System.Drawing.Point(15, 92)
        Me.cmbItems.Name = "cmbItems"
        Me.cmbItems.Size = New System.Drawing.Size(486, 231)
        Me.cmbItems.Sorted = True
        Me.cmbItems.TabIndex = 7
        '
        'frmMultiSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(514, 354)
        Me.Controls.Add(Me.btnDiscard)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cmbItems)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblSelector)
        Me.Controls.Add(Me.txtSelector)
        Me.Controls.Add(Me.grdSelector)
        Me.Name = "frmMultiSelector"
        Me.Text = "Multi-Selector"
        CType(Me.grdSelector, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdSelector As System.Windows.Forms.DataGridView
    Friend WithEvents txtSelector As System.Windows.Forms.TextBox
    Friend WithEvents lblSelector As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDiscard As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colModule As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbItems As System.Windows.Forms.ComboBox
End Class
