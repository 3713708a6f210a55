<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pezeshk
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
        Dim NameLabel As System.Windows.Forms.Label
        Dim FamilyLabel As System.Windows.Forms.Label
        Dim SabegheLabel As System.Windows.Forms.Label
        Dim TakhasosLabel As System.Windows.Forms.Label
        Dim RozeHozorLabel As System.Windows.Forms.Label
        Dim TellLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.FamilyTextBox = New System.Windows.Forms.TextBox
        Me.SabegheTextBox = New System.Windows.Forms.TextBox
        Me.TellTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.cmbRozeHozor = New System.Windows.Forms.ComboBox
        Me.cmbTakhasos = New System.Windows.Forms.ComboBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.BimarestanDataSet = New Bimarestan.BimarestanDataSet
        Me.PezeshkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PezeshkTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.PezeshkTableAdapter
        Me.IdPezeshkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FamilyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SabegheDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TakhasosDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RozeHozorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TellDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        NameLabel = New System.Windows.Forms.Label
        FamilyLabel = New System.Windows.Forms.Label
        SabegheLabel = New System.Windows.Forms.Label
        TakhasosLabel = New System.Windows.Forms.Label
        RozeHozorLabel = New System.Windows.Forms.Label
        TellLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CommentLabel = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PezeshkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(475, 20)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(20, 13)
        NameLabel.TabIndex = 3
        NameLabel.Text = "نام"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(269, 17)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 4
        '
        'FamilyLabel
        '
        FamilyLabel.AutoSize = True
        FamilyLabel.Location = New System.Drawing.Point(475, 46)
        FamilyLabel.Name = "FamilyLabel"
        FamilyLabel.Size = New System.Drawing.Size(69, 13)
        FamilyLabel.TabIndex = 5
        FamilyLabel.Text = "نام خانوادگی"
        '
        'FamilyTextBox
        '
        Me.FamilyTextBox.Location = New System.Drawing.Point(269, 43)
        Me.FamilyTextBox.Name = "FamilyTextBox"
        Me.FamilyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FamilyTextBox.TabIndex = 6
        '
        'SabegheLabel
        '
        SabegheLabel.AutoSize = True
        SabegheLabel.Location = New System.Drawing.Point(475, 72)
        SabegheLabel.Name = "SabegheLabel"
        SabegheLabel.Size = New System.Drawing.Size(34, 13)
        SabegheLabel.TabIndex = 7
        SabegheLabel.Text = "سابقه"
        '
        'SabegheTextBox
        '
        Me.SabegheTextBox.Location = New System.Drawing.Point(269, 69)
        Me.SabegheTextBox.Name = "SabegheTextBox"
        Me.SabegheTextBox.Size = New System.Drawing.Size(200, 20)
        Me.SabegheTextBox.TabIndex = 8
        '
        'TakhasosLabel
        '
        TakhasosLabel.AutoSize = True
        TakhasosLabel.Location = New System.Drawing.Point(475, 98)
        TakhasosLabel.Name = "TakhasosLabel"
        TakhasosLabel.Size = New System.Drawing.Size(38, 13)
        TakhasosLabel.TabIndex = 9
        TakhasosLabel.Text = "تخصص"
        '
        'RozeHozorLabel
        '
        RozeHozorLabel.AutoSize = True
        RozeHozorLabel.Location = New System.Drawing.Point(475, 124)
        RozeHozorLabel.Name = "RozeHozorLabel"
        RozeHozorLabel.Size = New System.Drawing.Size(77, 13)
        RozeHozorLabel.TabIndex = 11
        RozeHozorLabel.Text = "روز های حضور"
        '
        'TellLabel
        '
        TellLabel.AutoSize = True
        TellLabel.Location = New System.Drawing.Point(475, 150)
        TellLabel.Name = "TellLabel"
        TellLabel.Size = New System.Drawing.Size(26, 13)
        TellLabel.TabIndex = 13
        TellLabel.Text = "تلفن"
        '
        'TellTextBox
        '
        Me.TellTextBox.Location = New System.Drawing.Point(269, 147)
        Me.TellTextBox.Name = "TellTextBox"
        Me.TellTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TellTextBox.TabIndex = 14
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(475, 176)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(30, 13)
        AddressLabel.TabIndex = 15
        AddressLabel.Text = "آدرس"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(203, 173)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(266, 38)
        Me.AddressTextBox.TabIndex = 16
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(475, 220)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(49, 13)
        CommentLabel.TabIndex = 17
        CommentLabel.Text = "توضیحات"
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Location = New System.Drawing.Point(203, 217)
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(266, 36)
        Me.CommentTextBox.TabIndex = 18
        '
        'cmbRozeHozor
        '
        Me.cmbRozeHozor.FormattingEnabled = True
        Me.cmbRozeHozor.Items.AddRange(New Object() {"شنبه", "یک شنبه", "دوشنبه", "سه شنبه", "چهارشنبه", "پنج شنبه", "جمعه"})
        Me.cmbRozeHozor.Location = New System.Drawing.Point(269, 121)
        Me.cmbRozeHozor.Name = "cmbRozeHozor"
        Me.cmbRozeHozor.Size = New System.Drawing.Size(200, 21)
        Me.cmbRozeHozor.TabIndex = 19
        '
        'cmbTakhasos
        '
        Me.cmbTakhasos.FormattingEnabled = True
        Me.cmbTakhasos.Items.AddRange(New Object() {"قلب", "مغز و اعصاب", "چشم", "گوش و حلق و بینی", "زیبایی"})
        Me.cmbTakhasos.Location = New System.Drawing.Point(269, 95)
        Me.cmbTakhasos.Name = "cmbTakhasos"
        Me.cmbTakhasos.Size = New System.Drawing.Size(200, 21)
        Me.cmbTakhasos.TabIndex = 20
        '
        'btnCancel
        '
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(30, 228)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.TabIndex = 42
        Me.btnCancel.Text = "خروج"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsert.Location = New System.Drawing.Point(113, 228)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 41
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPezeshkDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.FamilyDataGridViewTextBoxColumn, Me.SabegheDataGridViewTextBoxColumn, Me.TakhasosDataGridViewTextBoxColumn, Me.RozeHozorDataGridViewTextBoxColumn, Me.TellDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PezeshkBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(30, 268)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(491, 208)
        Me.DataGridView1.TabIndex = 43
        '
        'btnDelete
        '
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(113, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 49
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdate.Location = New System.Drawing.Point(30, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(77, 25)
        Me.btnUpdate.TabIndex = 48
        Me.btnUpdate.Text = "ویرایش"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'BimarestanDataSet
        '
        Me.BimarestanDataSet.DataSetName = "BimarestanDataSet"
        Me.BimarestanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PezeshkBindingSource
        '
        Me.PezeshkBindingSource.DataMember = "Pezeshk"
        Me.PezeshkBindingSource.DataSource = Me.BimarestanDataSet
        '
        'PezeshkTableAdapter
        '
        Me.PezeshkTableAdapter.ClearBeforeFill = True
        '
        'IdPezeshkDataGridViewTextBoxColumn
        '
        Me.IdPezeshkDataGridViewTextBoxColumn.DataPropertyName = "idPezeshk"
        Me.IdPezeshkDataGridViewTextBoxColumn.HeaderText = "idPezeshk"
        Me.IdPezeshkDataGridViewTextBoxColumn.Name = "IdPezeshkDataGridViewTextBoxColumn"
        Me.IdPezeshkDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "name"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'FamilyDataGridViewTextBoxColumn
        '
        Me.FamilyDataGridViewTextBoxColumn.DataPropertyName = "family"
        Me.FamilyDataGridViewTextBoxColumn.HeaderText = "family"
        Me.FamilyDataGridViewTextBoxColumn.Name = "FamilyDataGridViewTextBoxColumn"
        '
        'SabegheDataGridViewTextBoxColumn
        '
        Me.SabegheDataGridViewTextBoxColumn.DataPropertyName = "sabeghe"
        Me.SabegheDataGridViewTextBoxColumn.HeaderText = "sabeghe"
        Me.SabegheDataGridViewTextBoxColumn.Name = "SabegheDataGridViewTextBoxColumn"
        '
        'TakhasosDataGridViewTextBoxColumn
        '
        Me.TakhasosDataGridViewTextBoxColumn.DataPropertyName = "takhasos"
        Me.TakhasosDataGridViewTextBoxColumn.HeaderText = "takhasos"
        Me.TakhasosDataGridViewTextBoxColumn.Name = "TakhasosDataGridViewTextBoxColumn"
        '
        'RozeHozorDataGridViewTextBoxColumn
        '
        Me.RozeHozorDataGridViewTextBoxColumn.DataPropertyName = "RozeHozor"
        Me.RozeHozorDataGridViewTextBoxColumn.HeaderText = "RozeHozor"
        Me.RozeHozorDataGridViewTextBoxColumn.Name = "RozeHozorDataGridViewTextBoxColumn"
        '
        'TellDataGridViewTextBoxColumn
        '
        Me.TellDataGridViewTextBoxColumn.DataPropertyName = "tell"
        Me.TellDataGridViewTextBoxColumn.HeaderText = "tell"
        Me.TellDataGridViewTextBoxColumn.Name = "TellDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "comment"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        '
        'Pezeshk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 510)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.cmbTakhasos)
        Me.Controls.Add(Me.cmbRozeHozor)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(FamilyLabel)
        Me.Controls.Add(Me.FamilyTextBox)
        Me.Controls.Add(SabegheLabel)
        Me.Controls.Add(Me.SabegheTextBox)
        Me.Controls.Add(TakhasosLabel)
        Me.Controls.Add(RozeHozorLabel)
        Me.Controls.Add(TellLabel)
        Me.Controls.Add(Me.TellTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Name = "Pezeshk"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "مشخصات پزشک"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PezeshkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SabegheTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cmbRozeHozor As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTakhasos As System.Windows.Forms.ComboBox
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents BimarestanDataSet As Bimarestan.BimarestanDataSet
    Friend WithEvents PezeshkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PezeshkTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.PezeshkTableAdapter
    Friend WithEvents IdPezeshkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FamilyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SabegheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakhasosDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RozeHozorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TellDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
