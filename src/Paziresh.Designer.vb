<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Paziresh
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
        Me.components = New System.ComponentModel.Container()
        Dim Label3 As System.Windows.Forms.Label
        Dim label4 As System.Windows.Forms.Label
        Dim label5 As System.Windows.Forms.Label
        Dim label1 As System.Windows.Forms.Label
        Dim customer_NameLabel As System.Windows.Forms.Label
        Dim IdBakhshLabel As System.Windows.Forms.Label
        Dim DatePazireshLabel As System.Windows.Forms.Label
        Dim DateTarkhisLabel As System.Windows.Forms.Label
        Dim NoOtaghLabel As System.Windows.Forms.Label
        Dim NoTakhtLabel As System.Windows.Forms.Label
        Dim IdPezeshkLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Paziresh))
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbBimar = New System.Windows.Forms.ComboBox
        Me.BimarestanDataSet = New Bimarestan.BimarestanDataSet
        Me.BimarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BimarTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
        Me.DatePazireshDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DateTarkhisDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.NoOtaghTextBox = New System.Windows.Forms.TextBox
        Me.NoTakhtTextBox = New System.Windows.Forms.TextBox
        Me.cmbPezeshk = New System.Windows.Forms.ComboBox
        Me.cmbBakhsh = New System.Windows.Forms.ComboBox
        Me.BakhshBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BakhshTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.BakhshTableAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.sdaPezeshk = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlConnection2 = New System.Data.SqlClient.SqlConnection
        Me.DsPezeshk1 = New Bimarestan.dsPezeshk
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnInsert = New System.Windows.Forms.Button
        Me.sdaBimar = New System.Data.SqlClient.SqlDataAdapter
        Me.SqlCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand2 = New System.Data.SqlClient.SqlCommand
        Me.SqlCommand3 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.DSbimar1 = New Bimarestan.DSbimar
        Me.PezeshkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.PazireshBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PazireshTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.PazireshTableAdapter
        Me.IdPazireshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdBimarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdPezeshkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdBakhshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatePazireshDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateTarkhisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoOtaghDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoTakhtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        label4 = New System.Windows.Forms.Label
        label5 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        label1 = New System.Windows.Forms.Label
        customer_NameLabel = New System.Windows.Forms.Label
        IdBakhshLabel = New System.Windows.Forms.Label
        DatePazireshLabel = New System.Windows.Forms.Label
        DateTarkhisLabel = New System.Windows.Forms.Label
        NoOtaghLabel = New System.Windows.Forms.Label
        NoTakhtLabel = New System.Windows.Forms.Label
        IdPezeshkLabel = New System.Windows.Forms.Label
        Me.groupBox1.SuspendLayout()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPezeshk1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSbimar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PezeshkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PazireshBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.Label8)
        Me.groupBox1.Controls.Add(Me.Label7)
        Me.groupBox1.Controls.Add(Me.Label6)
        Me.groupBox1.Controls.Add(Me.Label2)
        Me.groupBox1.Controls.Add(label4)
        Me.groupBox1.Controls.Add(label5)
        Me.groupBox1.Controls.Add(Label3)
        Me.groupBox1.Controls.Add(label1)
        Me.groupBox1.Controls.Add(Me.cmbBimar)
        Me.groupBox1.Controls.Add(customer_NameLabel)
        Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(44, 12)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(430, 116)
        Me.groupBox1.TabIndex = 55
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
        'label4
        '
        label4.AutoSize = True
        label4.Location = New System.Drawing.Point(139, 58)
        label4.Name = "label4"
        label4.Size = New System.Drawing.Size(69, 13)
        label4.TabIndex = 37
        label4.Text = "نام خانوادگی"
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
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(370, 58)
        Label3.Name = "label3"
        Label3.Size = New System.Drawing.Size(20, 13)
        Label3.TabIndex = 34
        Label3.Text = "نام"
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
        'customer_NameLabel
        '
        customer_NameLabel.AutoSize = True
        customer_NameLabel.Location = New System.Drawing.Point(358, 20)
        customer_NameLabel.Name = "customer_NameLabel"
        customer_NameLabel.Size = New System.Drawing.Size(44, 13)
        customer_NameLabel.TabIndex = 27
        customer_NameLabel.Text = "کد بیمار"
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
        'IdBakhshLabel
        '
        IdBakhshLabel.AutoSize = True
        IdBakhshLabel.Location = New System.Drawing.Point(395, 162)
        IdBakhshLabel.Name = "IdBakhshLabel"
        IdBakhshLabel.Size = New System.Drawing.Size(43, 13)
        IdBakhshLabel.TabIndex = 61
        IdBakhshLabel.Text = "نام بخش"
        '
        'DatePazireshLabel
        '
        DatePazireshLabel.AutoSize = True
        DatePazireshLabel.Location = New System.Drawing.Point(395, 189)
        DatePazireshLabel.Name = "DatePazireshLabel"
        DatePazireshLabel.Size = New System.Drawing.Size(62, 13)
        DatePazireshLabel.TabIndex = 63
        DatePazireshLabel.Text = "تاریخ پذیرش"
        '
        'DatePazireshDateTimePicker
        '
        Me.DatePazireshDateTimePicker.Location = New System.Drawing.Point(189, 185)
        Me.DatePazireshDateTimePicker.Name = "DatePazireshDateTimePicker"
        Me.DatePazireshDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DatePazireshDateTimePicker.TabIndex = 64
        '
        'DateTarkhisLabel
        '
        DateTarkhisLabel.AutoSize = True
        DateTarkhisLabel.Location = New System.Drawing.Point(395, 215)
        DateTarkhisLabel.Name = "DateTarkhisLabel"
        DateTarkhisLabel.Size = New System.Drawing.Size(66, 13)
        DateTarkhisLabel.TabIndex = 65
        DateTarkhisLabel.Text = "تاریخ ترخیص"
        '
        'DateTarkhisDateTimePicker
        '
        Me.DateTarkhisDateTimePicker.Location = New System.Drawing.Point(189, 211)
        Me.DateTarkhisDateTimePicker.Name = "DateTarkhisDateTimePicker"
        Me.DateTarkhisDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateTarkhisDateTimePicker.TabIndex = 66
        '
        'NoOtaghLabel
        '
        NoOtaghLabel.AutoSize = True
        NoOtaghLabel.Location = New System.Drawing.Point(395, 240)
        NoOtaghLabel.Name = "NoOtaghLabel"
        NoOtaghLabel.Size = New System.Drawing.Size(58, 13)
        NoOtaghLabel.TabIndex = 67
        NoOtaghLabel.Text = "شماره اتاق"
        '
        'NoOtaghTextBox
        '
        Me.NoOtaghTextBox.Location = New System.Drawing.Point(189, 237)
        Me.NoOtaghTextBox.Name = "NoOtaghTextBox"
        Me.NoOtaghTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NoOtaghTextBox.TabIndex = 68
        '
        'NoTakhtLabel
        '
        NoTakhtLabel.AutoSize = True
        NoTakhtLabel.Location = New System.Drawing.Point(395, 266)
        NoTakhtLabel.Name = "NoTakhtLabel"
        NoTakhtLabel.Size = New System.Drawing.Size(58, 13)
        NoTakhtLabel.TabIndex = 69
        NoTakhtLabel.Text = "شماره تخت"
        '
        'NoTakhtTextBox
        '
        Me.NoTakhtTextBox.Location = New System.Drawing.Point(189, 263)
        Me.NoTakhtTextBox.Name = "NoTakhtTextBox"
        Me.NoTakhtTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NoTakhtTextBox.TabIndex = 70
        '
        'IdPezeshkLabel
        '
        IdPezeshkLabel.AutoSize = True
        IdPezeshkLabel.Location = New System.Drawing.Point(395, 136)
        IdPezeshkLabel.Name = "IdPezeshkLabel"
        IdPezeshkLabel.Size = New System.Drawing.Size(48, 13)
        IdPezeshkLabel.TabIndex = 59
        IdPezeshkLabel.Text = "نام پزشک"
        '
        'cmbPezeshk
        '
        Me.cmbPezeshk.DataSource = Me.PezeshkBindingSource
        Me.cmbPezeshk.DisplayMember = "namePezeshk"
        Me.cmbPezeshk.FormattingEnabled = True
        Me.cmbPezeshk.Location = New System.Drawing.Point(189, 133)
        Me.cmbPezeshk.Name = "cmbPezeshk"
        Me.cmbPezeshk.Size = New System.Drawing.Size(200, 21)
        Me.cmbPezeshk.TabIndex = 42
        Me.cmbPezeshk.ValueMember = "idPezeshk"
        '
        'cmbBakhsh
        '
        Me.cmbBakhsh.DataSource = Me.BakhshBindingSource
        Me.cmbBakhsh.DisplayMember = "name"
        Me.cmbBakhsh.FormattingEnabled = True
        Me.cmbBakhsh.Location = New System.Drawing.Point(189, 159)
        Me.cmbBakhsh.Name = "cmbBakhsh"
        Me.cmbBakhsh.Size = New System.Drawing.Size(200, 21)
        Me.cmbBakhsh.TabIndex = 43
        Me.cmbBakhsh.ValueMember = "idBakhsh"
        '
        'BakhshBindingSource
        '
        Me.BakhshBindingSource.DataMember = "Bakhsh"
        Me.BakhshBindingSource.DataSource = Me.BimarestanDataSet
        '
        'BakhshTableAdapter
        '
        Me.BakhshTableAdapter.ClearBeforeFill = True
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT     idPezeshk, name + '  ' + family AS namePezeshk" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Pezeshk"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection2
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "INSERT INTO [Pezeshk] DEFAULT VALUES;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT idPezeshk, name + '  ' + famil" & _
            "y AS namePezeshk FROM Pezeshk WHERE (idPezeshk = SCOPE_IDENTITY())"
        Me.SqlInsertCommand1.Connection = Me.SqlConnection2
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "DELETE FROM [Pezeshk] WHERE (([idPezeshk] = @Original_idPezeshk))"
        Me.SqlDeleteCommand1.Connection = Me.SqlConnection2
        Me.SqlDeleteCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_idPezeshk", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "idPezeshk", System.Data.DataRowVersion.Original, Nothing)})
        '
        'sdaPezeshk
        '
        Me.sdaPezeshk.DeleteCommand = Me.SqlDeleteCommand1
        Me.sdaPezeshk.InsertCommand = Me.SqlInsertCommand1
        Me.sdaPezeshk.SelectCommand = Me.SqlSelectCommand1
        Me.sdaPezeshk.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Pezeshk", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idPezeshk", "idPezeshk"), New System.Data.Common.DataColumnMapping("namePezeshk", "namePezeshk")})})
        '
        'SqlConnection2
        '
        Me.SqlConnection2.ConnectionString = Global.Bimarestan.My.MySettings.Default.BimarestanConnectionString
        Me.SqlConnection2.FireInfoMessageEventOnUserErrors = False
        '
        'DsPezeshk1
        '
        Me.DsPezeshk1.DataSetName = "dsPezeshk"
        Me.DsPezeshk1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.Location = New System.Drawing.Point(22, 260)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(77, 25)
        Me.btnCancel.TabIndex = 72
        Me.btnCancel.Text = "خروج"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnInsert.Location = New System.Drawing.Point(105, 260)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(77, 25)
        Me.btnInsert.TabIndex = 71
        Me.btnInsert.Text = "ثبت"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'sdaBimar
        '
        Me.sdaBimar.DeleteCommand = Me.SqlCommand1
        Me.sdaBimar.InsertCommand = Me.SqlCommand2
        Me.sdaBimar.SelectCommand = Me.SqlCommand3
        Me.sdaBimar.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bimar", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idBimar", "idBimar"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("family", "family"), New System.Data.Common.DataColumnMapping("iid", "iid"), New System.Data.Common.DataColumnMapping("tell", "tell"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("comment", "comment")})})
        Me.sdaBimar.UpdateCommand = Me.SqlUpdateCommand1
        '
        'SqlCommand1
        '
        Me.SqlCommand1.CommandText = resources.GetString("SqlCommand1.CommandText")
        Me.SqlCommand1.Connection = Me.SqlConnection1
        Me.SqlCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@Original_idBimar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "idBimar", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_name", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_name", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_family", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_family", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_tell", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_tell", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, Nothing)})
        '
        'SqlCommand2
        '
        Me.SqlCommand2.CommandText = resources.GetString("SqlCommand2.CommandText")
        Me.SqlCommand2.Connection = Me.SqlConnection1
        Me.SqlCommand2.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@name", System.Data.SqlDbType.NVarChar, 0, "name"), New System.Data.SqlClient.SqlParameter("@family", System.Data.SqlDbType.NVarChar, 0, "family"), New System.Data.SqlClient.SqlParameter("@iid", System.Data.SqlDbType.Int, 0, "iid"), New System.Data.SqlClient.SqlParameter("@tell", System.Data.SqlDbType.NVarChar, 0, "tell"), New System.Data.SqlClient.SqlParameter("@Address", System.Data.SqlDbType.NText, 0, "Address"), New System.Data.SqlClient.SqlParameter("@comment", System.Data.SqlDbType.NText, 0, "comment")})
        '
        'SqlCommand3
        '
        Me.SqlCommand3.CommandText = "SELECT     idBimar, name, family, iid, tell, Address, comment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Bimar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (idBimar = @idBimar)"
        Me.SqlCommand3.Connection = Me.SqlConnection1
        Me.SqlCommand3.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@idBimar", System.Data.SqlDbType.Int, 4, "idBimar")})
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = resources.GetString("SqlUpdateCommand1.CommandText")
        Me.SqlUpdateCommand1.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@name", System.Data.SqlDbType.NVarChar, 0, "name"), New System.Data.SqlClient.SqlParameter("@family", System.Data.SqlDbType.NVarChar, 0, "family"), New System.Data.SqlClient.SqlParameter("@iid", System.Data.SqlDbType.Int, 0, "iid"), New System.Data.SqlClient.SqlParameter("@tell", System.Data.SqlDbType.NVarChar, 0, "tell"), New System.Data.SqlClient.SqlParameter("@Address", System.Data.SqlDbType.NText, 0, "Address"), New System.Data.SqlClient.SqlParameter("@comment", System.Data.SqlDbType.NText, 0, "comment"), New System.Data.SqlClient.SqlParameter("@Original_idBimar", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "idBimar", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_name", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_name", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "name", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_family", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_family", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "family", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_iid", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "iid", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@IsNull_tell", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, True, Nothing, "", "", ""), New System.Data.SqlClient.SqlParameter("@Original_tell", System.Data.SqlDbType.NVarChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tell", System.Data.DataRowVersion.Original, Nothing), New System.Data.SqlClient.SqlParameter("@idBimar", System.Data.SqlDbType.Int, 4, "idBimar")})
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.Bimarestan.My.MySettings.Default.BimarestanConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'DSbimar1
        '
        Me.DSbimar1.DataSetName = "DSbimar"
        Me.DSbimar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PezeshkBindingSource
        '
        Me.PezeshkBindingSource.DataMember = "Pezeshk"
        Me.PezeshkBindingSource.DataSource = Me.DsPezeshk1
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdPazireshDataGridViewTextBoxColumn, Me.IdBimarDataGridViewTextBoxColumn, Me.IdPezeshkDataGridViewTextBoxColumn, Me.IdBakhshDataGridViewTextBoxColumn, Me.DatePazireshDataGridViewTextBoxColumn, Me.DateTarkhisDataGridViewTextBoxColumn, Me.NoOtaghDataGridViewTextBoxColumn, Me.NoTakhtDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.PazireshBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(22, 294)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(452, 185)
        Me.DataGridView1.TabIndex = 73
        '
        'btnDelete
        '
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.Location = New System.Drawing.Point(105, 483)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 25)
        Me.btnDelete.TabIndex = 75
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdate.Location = New System.Drawing.Point(22, 483)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(77, 25)
        Me.btnUpdate.TabIndex = 74
        Me.btnUpdate.Text = "ویرایش"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'PazireshBindingSource
        '
        Me.PazireshBindingSource.DataMember = "Paziresh"
        Me.PazireshBindingSource.DataSource = Me.BimarestanDataSet
        '
        'PazireshTableAdapter
        '
        Me.PazireshTableAdapter.ClearBeforeFill = True
        '
        'IdPazireshDataGridViewTextBoxColumn
        '
        Me.IdPazireshDataGridViewTextBoxColumn.DataPropertyName = "idPaziresh"
        Me.IdPazireshDataGridViewTextBoxColumn.HeaderText = "idPaziresh"
        Me.IdPazireshDataGridViewTextBoxColumn.Name = "IdPazireshDataGridViewTextBoxColumn"
        Me.IdPazireshDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IdBimarDataGridViewTextBoxColumn
        '
        Me.IdBimarDataGridViewTextBoxColumn.DataPropertyName = "idBimar"
        Me.IdBimarDataGridViewTextBoxColumn.HeaderText = "idBimar"
        Me.IdBimarDataGridViewTextBoxColumn.Name = "IdBimarDataGridViewTextBoxColumn"
        '
        'IdPezeshkDataGridViewTextBoxColumn
        '
        Me.IdPezeshkDataGridViewTextBoxColumn.DataPropertyName = "idPezeshk"
        Me.IdPezeshkDataGridViewTextBoxColumn.HeaderText = "idPezeshk"
        Me.IdPezeshkDataGridViewTextBoxColumn.Name = "IdPezeshkDataGridViewTextBoxColumn"
        '
        'IdBakhshDataGridViewTextBoxColumn
        '
        Me.IdBakhshDataGridViewTextBoxColumn.DataPropertyName = "idBakhsh"
        Me.IdBakhshDataGridViewTextBoxColumn.HeaderText = "idBakhsh"
        Me.IdBakhshDataGridViewTextBoxColumn.Name = "IdBakhshDataGridViewTextBoxColumn"
        '
        'DatePazireshDataGridViewTextBoxColumn
        '
        Me.DatePazireshDataGridViewTextBoxColumn.DataPropertyName = "datePaziresh"
        Me.DatePazireshDataGridViewTextBoxColumn.HeaderText = "datePaziresh"
        Me.DatePazireshDataGridViewTextBoxColumn.Name = "DatePazireshDataGridViewTextBoxColumn"
        '
        'DateTarkhisDataGridViewTextBoxColumn
        '
        Me.DateTarkhisDataGridViewTextBoxColumn.DataPropertyName = "dateTarkhis"
        Me.DateTarkhisDataGridViewTextBoxColumn.HeaderText = "dateTarkhis"
        Me.DateTarkhisDataGridViewTextBoxColumn.Name = "DateTarkhisDataGridViewTextBoxColumn"
        '
        'NoOtaghDataGridViewTextBoxColumn
        '
        Me.NoOtaghDataGridViewTextBoxColumn.DataPropertyName = "NoOtagh"
        Me.NoOtaghDataGridViewTextBoxColumn.HeaderText = "NoOtagh"
        Me.NoOtaghDataGridViewTextBoxColumn.Name = "NoOtaghDataGridViewTextBoxColumn"
        '
        'NoTakhtDataGridViewTextBoxColumn
        '
        Me.NoTakhtDataGridViewTextBoxColumn.DataPropertyName = "NoTakht"
        Me.NoTakhtDataGridViewTextBoxColumn.HeaderText = "NoTakht"
        Me.NoTakhtDataGridViewTextBoxColumn.Name = "NoTakhtDataGridViewTextBoxColumn"
        '
        'Paziresh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 512)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.cmbPezeshk)
        Me.Controls.Add(Me.cmbBakhsh)
        Me.Controls.Add(IdPezeshkLabel)
        Me.Controls.Add(IdBakhshLabel)
        Me.Controls.Add(DatePazireshLabel)
        Me.Controls.Add(Me.DatePazireshDateTimePicker)
        Me.Controls.Add(DateTarkhisLabel)
        Me.Controls.Add(Me.DateTarkhisDateTimePicker)
        Me.Controls.Add(NoOtaghLabel)
        Me.Controls.Add(Me.NoOtaghTextBox)
        Me.Controls.Add(NoTakhtLabel)
        Me.Controls.Add(Me.NoTakhtTextBox)
        Me.Controls.Add(Me.groupBox1)
        Me.Name = "Paziresh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "پرونده بیمار"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BakhshBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPezeshk1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSbimar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PezeshkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PazireshBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents cmbBimar As System.Windows.Forms.ComboBox
    Friend WithEvents BimarestanDataSet As Bimarestan.BimarestanDataSet
    Friend WithEvents BimarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BimarTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
    Friend WithEvents DatePazireshDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTarkhisDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents NoOtaghTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoTakhtTextBox As System.Windows.Forms.TextBox
    Private WithEvents cmbPezeshk As System.Windows.Forms.ComboBox
    Private WithEvents cmbBakhsh As System.Windows.Forms.ComboBox
    Friend WithEvents BakhshBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BakhshTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.BakhshTableAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection2 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents sdaPezeshk As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DsPezeshk1 As Bimarestan.dsPezeshk
    Private WithEvents btnCancel As System.Windows.Forms.Button
    Private WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents sdaBimar As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlCommand2 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlCommand3 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents DSbimar1 As Bimarestan.DSbimar
    Friend WithEvents PezeshkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents btnDelete As System.Windows.Forms.Button
    Private WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents PazireshBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PazireshTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.PazireshTableAdapter
    Friend WithEvents IdPazireshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdBimarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdPezeshkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdBakhshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatePazireshDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTarkhisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoOtaghDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoTakhtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
