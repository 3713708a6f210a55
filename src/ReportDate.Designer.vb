<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportDate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReportDate))
        Dim customer_NameLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.DateTimePickerAZ = New System.Windows.Forms.DateTimePicker
        Me.DateTimePickerTA = New System.Windows.Forms.DateTimePicker
        Me.Button1 = New System.Windows.Forms.Button
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        Me.DsReportDate1 = New Bimarestan.dsReportDate
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.CrystalReportDate1 = New Bimarestan.CrystalReportDate
        customer_NameLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.DsReportDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'customer_NameLabel
        '
        customer_NameLabel.AutoSize = True
        customer_NameLabel.Location = New System.Drawing.Point(870, 28)
        customer_NameLabel.Name = "customer_NameLabel"
        customer_NameLabel.Size = New System.Drawing.Size(43, 13)
        customer_NameLabel.TabIndex = 36
        customer_NameLabel.Text = "از تاریخ"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(591, 28)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(43, 13)
        Label1.TabIndex = 38
        Label1.Text = "تا تاریخ"
        '
        'DateTimePickerAZ
        '
        Me.DateTimePickerAZ.Location = New System.Drawing.Point(664, 24)
        Me.DateTimePickerAZ.Name = "DateTimePickerAZ"
        Me.DateTimePickerAZ.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerAZ.TabIndex = 39
        '
        'DateTimePickerTA
        '
        Me.DateTimePickerTA.Location = New System.Drawing.Point(385, 24)
        Me.DateTimePickerTA.Name = "DateTimePickerTA"
        Me.DateTimePickerTA.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerTA.TabIndex = 40
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(263, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "نمایش"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = resources.GetString("SqlSelectCommand1.CommandText")
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        Me.SqlSelectCommand1.Parameters.AddRange(New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@startdate", System.Data.SqlDbType.DateTime, 8, "datePaziresh"), New System.Data.SqlClient.SqlParameter("@endDate", System.Data.SqlDbType.DateTime, 8, "dateTarkhis")})
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = Global.Bimarestan.My.MySettings.Default.BimarestanConnectionString
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Bimar", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("datePaziresh", "datePaziresh"), New System.Data.Common.DataColumnMapping("dateTarkhis", "dateTarkhis"), New System.Data.Common.DataColumnMapping("namebimar", "namebimar"), New System.Data.Common.DataColumnMapping("iid", "iid"), New System.Data.Common.DataColumnMapping("tell", "tell"), New System.Data.Common.DataColumnMapping("Address", "Address"), New System.Data.Common.DataColumnMapping("nameservice", "nameservice"), New System.Data.Common.DataColumnMapping("Hazine", "Hazine")})})
        '
        'DsReportDate1
        '
        Me.DsReportDate1.DataSetName = "dsReportDate"
        Me.DsReportDate1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = 0
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(12, 64)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.ReportSource = Me.CrystalReportDate1
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(906, 484)
        Me.CrystalReportViewer1.TabIndex = 42
        '
        'ReportDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 560)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DateTimePickerTA)
        Me.Controls.Add(Me.DateTimePickerAZ)
        Me.Controls.Add(Label1)
        Me.Controls.Add(customer_NameLabel)
        Me.Name = "ReportDate"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "گزارش بیماران در تاریخ معین"
        CType(Me.DsReportDate1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimePickerAZ As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerTA As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents DsReportDate1 As Bimarestan.dsReportDate
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents CrystalReportDate1 As Bimarestan.CrystalReportDate
End Class
