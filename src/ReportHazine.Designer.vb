<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportHazine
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
        Dim customer_NameLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportHazine))
        Me.cmbBimar = New System.Windows.Forms.ComboBox
        Me.BimarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BimarestanDataSet = New Bimarestan.BimarestanDataSet
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.CrystalReportHazine1 = New Bimarestan.CrystalReportHazine
        Me.BimarTableAdapter = New Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        Me.DsReportHazine1 = New Bimarestan.dsReportHazine
        customer_NameLabel = New System.Windows.Forms.Label
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReportHazine1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'customer_NameLabel
        '
        customer_NameLabel.AutoSize = True
        customer_NameLabel.Location = New System.Drawing.Point(927, 15)
        customer_NameLabel.Name = "customer_NameLabel"
        customer_NameLabel.Size = New System.Drawing.Size(44, 13)
        customer_NameLabel.TabIndex = 34
        customer_NameLabel.Text = "کد بیمار"
        '
        'cmbBimar
        '
        Me.cmbBimar.DataSource = Me.BimarBindingSource
        Me.cmbBimar.DisplayMember = "idBimar"
        Me.cmbBimar.FormattingEnabled = True
        Me.cmbBimar.Location = New System.Drawing.Point(721, 12)
        Me.cmbBimar.Name = "cmbBimar"
        Me.cmbBimar.Size = New System.Drawing.Size(200, 21)
        Me.cmbBimar.TabIndex = 35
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
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(12, 39)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportHazine1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(956, 662)
        Me.CrystalReportViewer1.TabIndex = 36
        '
        'BimarTableAdapter
        '
        Me.BimarTableAdapter.ClearBeforeFill = True
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = resources.GetString("SqlSelectCommand1.CommandText")
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@idbimar", System.Data.SqlDbType.Int, 4, "idBimar")})
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.Bimarestan.My.MySettings.Default.BimarestanConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bakhsh", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("idBimar", "idBimar"), New System.Data.Common.DataColumnMapping("totalHazine", "totalHazine"), New System.Data.Common.DataColumnMapping("name", "name"), New System.Data.Common.DataColumnMapping("family", "family"), New System.Data.Common.DataColumnMapping("iid", "iid"), New System.Data.Common.DataColumnMapping("tell", "tell"), New System.Data.Common.DataColumnMapping("datePaziresh", "datePaziresh"), New System.Data.Common.DataColumnMapping("dateTarkhis", "dateTarkhis"), New System.Data.Common.DataColumnMapping("NoOtagh", "NoOtagh"), New System.Data.Common.DataColumnMapping("NoTakht", "NoTakht"), New System.Data.Common.DataColumnMapping("nameBakhsh", "nameBakhsh"), New System.Data.Common.DataColumnMapping("namepezeshk", "namepezeshk")})})
        '
        'DsReportHazine1
        '
        Me.DsReportHazine1.DataSetName = "dsReportHazine"
        Me.DsReportHazine1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHazine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(974, 713)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.cmbBimar)
        Me.Controls.Add(customer_NameLabel)
        Me.Name = "ReportHazine"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارش هزینه های بیمار"
        CType(Me.BimarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BimarestanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReportHazine1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents cmbBimar As System.Windows.Forms.ComboBox
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents BimarestanDataSet As Bimarestan.BimarestanDataSet
    Friend WithEvents BimarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BimarTableAdapter As Bimarestan.BimarestanDataSetTableAdapters.BimarTableAdapter
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents DsReportHazine1 As Bimarestan.dsReportHazine
    Friend WithEvents CrystalReportHazine1 As Bimarestan.CrystalReportHazine
End Class
