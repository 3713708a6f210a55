<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bimar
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
        Dim IidLabel As System.Windows.Forms.Label
        Dim TellLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.FamilyTextBox = New System.Windows.Forms.TextBox
        Me.IidTextBox = New System.Windows.Forms.TextBox
        Me.TellTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.BimarestanDataSet = New Bimarestan.BimarestanDataSet
        Me.BimarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BimarTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
        Me.IdBimarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FamilyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TellDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AddressDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        NameLabel = New System.Windows.Forms.Label
        FamilyLabel = New System.Windows.Forms.Label
        IidLabel = New System.Windows.Forms.Label
        TellLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        CommentLabel = New System.Windows.Forms.Label
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(474, 16)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(20, 13)
        NameLabel.TabIndex = 3
        NameLabel.Text = "نام"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(268, 13)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NameTextBox.TabIndex = 4
        '
        'FamilyLabel
        '
        FamilyLabel.AutoSize = True
        FamilyLabel.Location = New System.Drawing.Point(474, 42)
        FamilyLabel.Name = "FamilyLabel"
        FamilyLabel.Size = New System.Drawing.Size(69, 13)
        FamilyLabel.TabIndex = 5
        FamilyLabel.Text = "نام خانوادگی"
        '
        'FamilyTextBox
        '
        Me.FamilyTextBox.Location = New System.Drawing.Point(268, 39)
        Me.FamilyTextBox.Name = "FamilyTextBox"
        Me.FamilyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.FamilyTextBox.TabIndex = 6
        '
        'IidLabel
        '
        IidLabel.AutoSize = True
        IidLabel.Location = New System.Drawing.Point(474, 68)
        IidLabel.Name = "IidLabel"
        IidLabel.Size = New System.Drawing.Size(83, 13)
        IidLabel.TabIndex = 7
        IidLabel.Text = "شماره شناسنامه"
        '
        'IidTextBox
        '
        Me.IidTextBox.Location = New System.Drawing.Point(268, 65)
        Me.IidTextBox.Name = "IidTextBox"
        Me.IidTextBox.Size = New System.Drawing.Size(200, 20)
        Me.IidTextBox.TabIndex = 8
        '
        'TellLabel
        '
        TellLabel.AutoSize = True
        TellLabel.Location = New System.Drawing.Point(474, 94)
        TellLabel.Name = "TellLabel"
        TellLabel.Size = New System.Drawing.Size(26, 13)
        TellLabel.TabIndex = 9
        TellLabel.Text = "تلفن"
        '
        'TellTextBox
        '
        Me.TellTextBox.Location = New System.Drawing.Point(268, 91)
        Me.TellTextBox.Name = "TellTextBox"
        Me.TellTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TellTextBox.TabIndex = 10
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.Location = New System.Drawing.Point(474, 120)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(30, 13)
        AddressLabel.TabIndex = 11
        AddressLabel.Text = "آدرس"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.Location = New System.Drawing.Point(189, 117)
        Me.AddressTextBox.Multiline = True
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(279, 40)
        Me.AddressTextBox.TabIndex = 12
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(474, 166)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(49, 13)
        CommentLabel.TabIndex = 13
        CommentLabel.Text = "توضیحات"
        '
        'CommentTextBox
        '
        Me.CommentTextBox.Location = New System.Drawing.Point(189, 163)
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(279, 46)
        Me.CommentTextBox.TabIndex = 14
        '
        'btnCancel
        '
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(20, 184)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.TabIndex = 44
        Me.btnCancel.Text = "خروج"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsert.Location = New System.Drawing.Point(103, 184)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 43
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdBimarDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.FamilyDataGridViewTextBoxColumn, Me.IidDataGridViewTextBoxColumn, Me.TellDataGridViewTextBoxColumn, Me.AddressDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BimarBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(20, 215)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(524, 227)
        Me.DataGridView1.TabIndex = 45
        '
        'BimarestanDataSet
        '
        Me.BimarestanDataSet.DataSetName = "BimarestanDataSet"
        Me.BimarestanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BimarBindingSource
        '
        Me.BimarBindingSource.DataMember = "Bimar"
        Me.BimarBindingSource.DataSource = Me.BimarestanDataSet
        '
        'BimarTableAdapter
        '
        Me.BimarTableAdapter.ClearBeforeFill = True
        '
        'IdBimarDataGridViewTextBoxColumn
        '
        Me.IdBimarDataGridViewTextBoxColumn.DataPropertyName = "idBimar"
        Me.IdBimarDataGridViewTextBoxColumn.HeaderText = "idBimar"
        Me.IdBimarDataGridViewTextBoxColumn.Name = "IdBimarDataGridViewTextBoxColumn"
        Me.IdBimarDataGridViewTextBoxColumn.ReadOnly = True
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
        'IidDataGridViewTextBoxColumn
        '
        Me.IidDataGridViewTextBoxColumn.DataPropertyName = "iid"
        Me.IidDataGridViewTextBoxColumn.HeaderText = "iid"
        Me.IidDataGridViewTextBoxColumn.Name = "IidDataGridViewTextBoxColumn"
        '
        'TellDataGridViewTextBoxColumn
        '
        Me.TellDataGridViewTextBoxColumn.DataPropertyName = "tell"
        Me.TellDataGridViewTextBoxColumn.HeaderText = "tell"
        Me.TellDataGridViewTextBoxColumn.Name = "TellDataGridViewTextBoxColumn"
        '
        'AddressDataGridViewTextBoxColumn
        '
        Me.AddressDataGridViewTextBoxColumn.DataPropertyName = "Address"
        Me.AddressDataGridViewTextBoxColumn.HeaderText = "Address"
        Me.AddressDataGridViewTextBoxColumn.Name = "AddressDataGridViewTextBoxColumn"
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "comment"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        '
        'btnDelete
        '
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(103, 448)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 51
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdate.Location = New System.Drawing.Point(20, 448)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(77, 25)
        Me.btnUpdate.TabIndex = 50
        Me.btnUpdate.Text = "ویرایش"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'Bimar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 477)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(FamilyLabel)
        Me.Controls.Add(Me.FamilyTextBox)
        Me.Controls.Add(IidLabel)
        Me.Controls.Add(Me.IidTextBox)
        Me.Controls.Add(TellLabel)
        Me.Controls.Add(Me.TellTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Name = "Bimar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "مشخصات بیمار"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BimarestanDataSet As Bimarestan.BimarestanDataSet
    Friend WithEvents BimarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BimarTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
    Friend WithEvents IdBimarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FamilyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TellDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnUpdate As System.Windows.Forms.Button
End Class
