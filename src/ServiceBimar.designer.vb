<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ServiceBimar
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
        Dim IdServiceLabel As System.Windows.Forms.Label
        Dim HazineLabel As System.Windows.Forms.Label
        Dim customer_NameLabel As System.Windows.Forms.Label
        Dim label1 As System.Windows.Forms.Label
        Dim label3 As System.Windows.Forms.Label
        Dim label5 As System.Windows.Forms.Label
        Dim label4 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ServiceBimar))
        Me.HazineTextBox = New System.Windows.Forms.TextBox
        Me.cmbBimar = New System.Windows.Forms.ComboBox
        Me.BimarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BimarestanDataSet = New Bimarestan.BimarestanDataSet
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbService = New System.Windows.Forms.ComboBox
        Me.ServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BimarTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
        Me.ServiceTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.ServiceTableAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sdaBimar = New System.Data.SqlClient.SqlDataAdapter
        Me.DSbimar1 = New Bimarestan.DSbimar
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IdBimarServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdServiceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdBimarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HazineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BimarServiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bimar_ServiceTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.Bimar_ServiceTableAdapter
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        IdServiceLabel = New System.Windows.Forms.Label
        HazineLabel = New System.Windows.Forms.Label
        customer_NameLabel = New System.Windows.Forms.Label
        label1 = New System.Windows.Forms.Label
        label3 = New System.Windows.Forms.Label
        label5 = New System.Windows.Forms.Label
        label4 = New System.Windows.Forms.Label
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox1.SuspendLayout()
        CType(Me.ServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSbimar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarServiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdServiceLabel
        '
        IdServiceLabel.AutoSize = True
        IdServiceLabel.Location = New System.Drawing.Point(379, 146)
        IdServiceLabel.Name = "IdServiceLabel"
        IdServiceLabel.Size = New System.Drawing.Size(60, 13)
        IdServiceLabel.TabIndex = 3
        IdServiceLabel.Text = "نوع سرویس"
        '
        'HazineLabel
        '
        HazineLabel.AutoSize = True
        HazineLabel.Location = New System.Drawing.Point(379, 172)
        HazineLabel.Name = "HazineLabel"
        HazineLabel.Size = New System.Drawing.Size(32, 13)
        HazineLabel.TabIndex = 7
        HazineLabel.Text = "هزینه"
        '
        'customer_NameLabel
        '
        customer_NameLabel.AutoSize = True
        customer_NameLabel.Location = New System.Drawing.Point(358, 20)
        customer_NameLabel.Name = "customer_NameLabel"
        customer_NameLabel.Size = New System.Drawing.Size(44, 13)
        customer_NameLabel.TabIndex = 27
        customer_NameLabel.Text = "کد بیمار"
        '
        'label1
        '
        label1.AutoSize = True
        label1.Location = New System.Drawing.Point(370, 84)
        label1.Name = "label1"
        label1.Size = New System.Drawing.Size(26, 13)
        label1.TabIndex = 32
        label1.Text = "تلفن"
        '
        'label3
        '
        label3.AutoSize = True
        label3.Location = New System.Drawing.Point(370, 58)
        label3.Name = "label3"
        label3.Size = New System.Drawing.Size(20, 13)
        label3.TabIndex = 34
        label3.Text = "نام"
        '
        'label5
        '
        label5.AutoSize = True
        label5.Location = New System.Drawing.Point(125, 84)
        label5.Name = "label5"
        label5.Size = New System.Drawing.Size(83, 13)
        label5.TabIndex = 36
        label5.Text = "شماره شناسنامه"
        '
        'label4
        '
        label4.AutoSize = True
        label4.Location = New System.Drawing.Point(139, 58)
        label4.Name = "label4"
        label4.Size = New System.Drawing.Size(69, 13)
        label4.TabIndex = 37
        label4.Text = "نام خانوادگی"
        '
        'HazineTextBox
        '
        Me.HazineTextBox.Location = New System.Drawing.Point(164, 169)
        Me.HazineTextBox.Name = "HazineTextBox"
        Me.HazineTextBox.Size = New System.Drawing.Size(200, 20)
        Me.HazineTextBox.TabIndex = 8
        '
        'cmbBimar
        '
        Me.cmbBimar.DataSource = Me.BimarBindingSource
        Me.cmbBimar.DisplayMember = "idBimar"
        Me.cmbBimar.FormattingEnabled = True
        Me.cmbBimar.Location = New System.Drawing.Point(145, 17)
        Me.cmbBimar.Name = "cmbBimar"
        Me.cmbBimar.Size = New System.Drawing.Size(200, 21)
        Me.cmbBimar.TabIndex = 31
        Me.cmbBimar.ValueMember = "idBimar"
        '
        'BimarBindingSource
        '
        Me.BimarBindingSource.DataMember = "Bimar"
        Me.BimarBindingSource.DataSource = Me.BimarestanDataSet
        '
        'BimarestanDataSet
        '
        Me.BimarestanDataSet.DataSetName = "BimarestanDataSet"
        Me.BimarestanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.Label8)
        Me.groupBox1.Controls.Add(Me.Label7)
        Me.groupBox1.Controls.Add(Me.Label6)
        Me.groupBox1.Controls.Add(Me.Label2)
        Me.groupBox1.Controls.Add(label4)
        Me.groupBox1.Controls.Add(label5)
        Me.groupBox1.Controls.Add(label3)
        Me.groupBox1.Controls.Add(label1)
        Me.groupBox1.Controls.Add(Me.cmbBimar)
        Me.groupBox1.Controls.Add(customer_NameLabel)
        Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(19, 12)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(430, 116)
        Me.groupBox1.TabIndex = 54
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "مشخصات بیمار"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BimarBindingSource, "iid", True))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Location = New System.Drawing.Point(44, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Label8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BimarBindingSource, "family", True))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Location = New System.Drawing.Point(44, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BimarBindingSource, "tell", True))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(272, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Label6"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BimarBindingSource, "name", True))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(272, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Label2"
        '
        'cmbService
        '
        Me.cmbService.DataSource = Me.ServiceBindingSource
        Me.cmbService.DisplayMember = "name"
        Me.cmbService.FormattingEnabled = True
        Me.cmbService.Location = New System.Drawing.Point(164, 143)
        Me.cmbService.Name = "cmbService"
        Me.cmbService.Size = New System.Drawing.Size(200, 21)
        Me.cmbService.TabIndex = 55
        Me.cmbService.ValueMember = "idService"
        '
        'ServiceBindingSource
        '
        Me.ServiceBindingSource.DataMember = "Service"
        Me.ServiceBindingSource.DataSource = Me.BimarestanDataSet
        '
        'BimarTableAdapter
        '
        Me.BimarTableAdapter.ClearBeforeFill = True
        '
        'ServiceTableAdapter
        '
        Me.ServiceTableAdapter.ClearBeforeFill = True
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT     idBimar, name, family, iid, tell, Address, comment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Bimar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (idBimar = @" & _
            "idBimar)"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@idBimar", System.Data.SqlDbType.Int, 4, "idBimar")})
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.Bimarestan.My.MySettings.Default.BimarestanConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = resources.GetString("SqlInsertCommand1.CommandText")
        Me.SqlInsertCommand1.Connection = Me.SqlConnection1
        Me.SqlInsertCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@name", System.Data.SqlDbType.NVarChar, 0, "name"), New System.Data.SqlClient.SqlParameter("@family", System.Data.SqlDbType.NVarChar, 0, "family"), New System.Data.SqlClient.SqlParameter("@iid", System.Data.SqlDbType.Int, 0, "iid"), New System.Data.SqlClient.SqlParameter("@tell", System.Data.SqlDbType.NVarChar, 0, "tell"), New System.Data.SqlClient.SqlParameter("@Address", System.Data.SqlDbType.NText, 0, "Address"), New System.Data.SqlClient.SqlParameter("@comment", System.Data.SqlDbType.NText, 0, "comment")})
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = resources.GetString("SqlUpdateCommand1.CommandText")
        Me.SqlUpdateCommand1.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@name", System.Data.SqlDbType.NVarChar, 0, "name"), New System.Data.SqlClient.SqlParameter("@family", System.Data.SqlDbType.NVarChar, 0, "family"), New System.Data.SqlClient.SqlParameter("@iid", System.Data.SqlDbType.Int, 0, "iid"), New System.Data.SqlClient.SqlParameter("@tell", System.Data.SqlDbType.NVarChar, 0, "tell"), New System.Data.SqlClient.SqlParameter("@Address", System.Data.SqlDbType.NText, 0, "Address"), New System.Data.SqlClient.SqlParameter("@comment", System.Data.SqlDbType.NText, 0, "comment"), New System.Data.SqlClient.SqlParameter("@Original_idBimar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "idBimar", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_name", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_name", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_family", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_family", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_tell", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_tell", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@idBimar", System.Data.SqlDbType.Int, 4, "idBimar")})
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = resources.GetString("SqlDeleteCommand1.CommandText")
        Me.SqlDeleteCommand1.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_idBimar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "idBimar", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_name", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_name", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_family", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_family", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_tell", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_tell", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaBimar
        '
        Me.sdaBimar.DeleteCommand = Me.SqlDeleteCommand1
        Me.sdaBimar.InsertCommand = Me.SqlInsertCommand1
        Me.sdaBimar.SelectCommand = Me.SqlSelectCommand1
        Me.sdaBimar.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bimar", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idBimar", "idBimar"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("family", "family"), New System.Data.Common.DataColumnMapping("iid", "iid"), New System.Data.Common.DataColumnMapping("tell", "tell"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("comment", "comment")})})
        Me.sdaBimar.UpdateCommand = Me.SqlUpdateCommand1
        '
        'DSbimar1
        '
        Me.DSbimar1.DataSetName = "DSbimar"
        Me.DSbimar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(2, 166)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.TabIndex = 57
        Me.btnCancel.Text = "خروج"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsert.Location = New System.Drawing.Point(81, 166)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 56
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdBimarServiceDataGridViewTextBoxColumn, Me.IdServiceDataGridViewTextBoxColumn, Me.IdBimarDataGridViewTextBoxColumn, Me.HazineDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BimarServiceBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(19, 206)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(417, 175)
        Me.DataGridView1.TabIndex = 58
        '
        'IdBimarServiceDataGridViewTextBoxColumn
        '
        Me.IdBimarServiceDataGridViewTextBoxColumn.DataPropertyName = "idBimarService"
        Me.IdBimarServiceDataGridViewTextBoxColumn.HeaderText = "idBimarService"
        Me.IdBimarServiceDataGridViewTextBoxColumn.Name = "IdBimarServiceDataGridViewTextBoxColumn"
        Me.IdBimarServiceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdServiceDataGridViewTextBoxColumn
        '
        Me.IdServiceDataGridViewTextBoxColumn.DataPropertyName = "idService"
        Me.IdServiceDataGridViewTextBoxColumn.HeaderText = "idService"
        Me.IdServiceDataGridViewTextBoxColumn.Name = "IdServiceDataGridViewTextBoxColumn"
        '
        'IdBimarDataGridViewTextBoxColumn
        '
        Me.IdBimarDataGridViewTextBoxColumn.DataPropertyName = "idBimar"
        Me.IdBimarDataGridViewTextBoxColumn.HeaderText = "idBimar"
        Me.IdBimarDataGridViewTextBoxColumn.Name = "IdBimarDataGridViewTextBoxColumn"
        '
        'HazineDataGridViewTextBoxColumn
        '
        Me.HazineDataGridViewTextBoxColumn.DataPropertyName = "Hazine"
        Me.HazineDataGridViewTextBoxColumn.HeaderText = "Hazine"
        Me.HazineDataGridViewTextBoxColumn.Name = "HazineDataGridViewTextBoxColumn"
        '
        'BimarServiceBindingSource
        '
        Me.BimarServiceBindingSource.DataMember = "Bimar_Service"
        Me.BimarServiceBindingSource.DataSource = Me.BimarestanDataSet
        '
        'Bimar_ServiceTableAdapter
        '
        Me.Bimar_ServiceTableAdapter.ClearBeforeFill = True
        '
        'btnDelete
        '
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(81, 387)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 60
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdate.Location = New System.Drawing.Point(2, 387)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(77, 25)
        Me.btnUpdate.TabIndex = 59
        Me.btnUpdate.Text = "ویرایش"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'ServiceBimar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 416)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.cmbService)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(IdServiceLabel)
        Me.Controls.Add(HazineLabel)
        Me.Controls.Add(Me.HazineTextBox)
        Me.Name = "ServiceBimar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "سرویس بیماران"
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.ServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSbimar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarServiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HazineTextBox As System.Windows.Forms.TextBox
    Private WithEvents cmbBimar As System.Windows.Forms.ComboBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbService As System.Windows.Forms.ComboBox
    Friend WithEvents BimarestanDataSet As Bimarestan.BimarestanDataSet
    Friend WithEvents BimarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BimarTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
    Friend WithEvents ServiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServiceTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.ServiceTableAdapter
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaBimar As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DSbimar1 As Bimarestan.DSbimar
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents BimarServiceBindingSource As BindingSource
    Friend WithEvents Bimar_ServiceTableAdapter As BimarestanDataSetTableAdapters.Bimar_ServiceTableAdapter
    Friend WithEvents IdBimarServiceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdServiceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents IdBimarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HazineDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Private WithEvents btnDelete As Button
    Private WithEvents btnUpdate As Button
End Class
