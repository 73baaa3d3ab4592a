<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaitForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WaitForm))
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmbBranches = New System.Windows.Forms.ComboBox()
        Me.BindingSourceBranches = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBranches1 = New myDataVouchersPrevious.dsBranches()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CANCELLEDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.InvoiceDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyDataSeriesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Series = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterPartVatNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterPartNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaymentInfoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalGrossAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalNETAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalVatAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalTAXAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceCurrencyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CounterPartStreetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssuerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssuerVatNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssuerBranchDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MarkDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CancellationMarkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CancellationDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateUpdatedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyDataResponseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MyDataInvoiceTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsPayrollDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MyDataSentDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsAADE_Invoices1 = New myDataVouchersPrevious.dsAADE_Invoices()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.radioBtnCheckAll = New System.Windows.Forms.RadioButton()
        Me.radioBtnUncheck = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbSchoolID = New System.Windows.Forms.ComboBox()
        Me.BindingSourceSchools = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSchools1 = New myDataVouchersPrevious.dsSchools()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnClearSchools = New System.Windows.Forms.Button()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.lblSum = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceBranches, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBranches1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAADE_Invoices1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.BindingSourceSchools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSchools1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Location = New System.Drawing.Point(633, 71)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 20)
        Me.lblStatus.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Odeon_MyData
        Me.PictureBox1.Location = New System.Drawing.Point(26, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 160)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'cmbBranches
        '
        Me.cmbBranches.DataSource = Me.BindingSourceBranches
        Me.cmbBranches.DisplayMember = "BRANCHNAME"
        Me.cmbBranches.FormattingEnabled = True
        Me.cmbBranches.Location = New System.Drawing.Point(415, 29)
        Me.cmbBranches.Name = "cmbBranches"
        Me.cmbBranches.Size = New System.Drawing.Size(422, 28)
        Me.cmbBranches.TabIndex = 4
        Me.cmbBranches.ValueMember = "MDBNAME"
        '
        'BindingSourceBranches
        '
        Me.BindingSourceBranches.DataMember = "BRANCHES"
        Me.BindingSourceBranches.DataSource = Me.DsBranches1
        '
        'DsBranches1
        '
        Me.DsBranches1.DataSetName = "dsBranches"
        Me.DsBranches1.EnforceConstraints = False
        Me.DsBranches1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(216, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Επιλογή Παραρτήματος"
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Goldenrod
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(693, 105)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(144, 45)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Εύρεση"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.InvoiceIDDataGridViewTextBoxColumn, Me.CANCELLEDDataGridViewCheckBoxColumn, Me.InvoiceDateDataGridViewTextBoxColumn, Me.MyDataSeriesDataGridViewTextBoxColumn, Me.Series, Me.InvoiceNoDataGridViewTextBoxColumn, Me.CounterPartVatNumberDataGridViewTextBoxColumn, Me.CounterPartNameDataGridViewTextBoxColumn, Me.PaymentTypeDataGridViewTextBoxColumn, Me.PaymentInfoDataGridViewTextBoxColumn, Me.TotalGrossAmountDataGridViewTextBoxColumn, Me.TotalNETAmountDataGridViewTextBoxColumn, Me.TotalVatAmountDataGridViewTextBoxColumn, Me.TotalTAXAmountDataGridViewTextBoxColumn, Me.InvoiceCurrencyDataGridViewTextBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.CounterPartStreetDataGridViewTextBoxColumn, Me.IssuerNameDataGridViewTextBoxColumn, Me.IssuerVatNumberDataGridViewTextBoxColumn, Me.IssuerBranchDataGridViewTextBoxColumn, Me.MarkDataGridViewTextBoxColumn, Me.MarkDateDataGridViewTextBoxColumn, Me.CancellationMarkDataGridViewTextBoxColumn, Me.CancellationDateDataGridViewTextBoxColumn, Me.DateUpdatedDataGridViewTextBoxColumn, Me.MyDataResponseDataGridViewTextBoxColumn, Me.MyDataInvoiceTypeDataGridViewTextBoxColumn, Me.IsPayrollDataGridViewCheckBoxColumn, Me.MyDataSentDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 186)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView1.RowTemplate.Height = 28
        Me.DataGridView1.Size = New System.Drawing.Size(1230, 349)
        Me.DataGridView1.TabIndex = 7
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "InvoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.HeaderText = "InvoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        Me.InvoiceIDDataGridViewTextBoxColumn.Visible = False
        '
        'CANCELLEDDataGridViewCheckBoxColumn
        '
        Me.CANCELLEDDataGridViewCheckBoxColumn.DataPropertyName = "CANCELLED"
        Me.CANCELLEDDataGridViewCheckBoxColumn.HeaderText = "CANCELLED"
        Me.CANCELLEDDataGridViewCheckBoxColumn.Name = "CANCELLEDDataGridViewCheckBoxColumn"
        Me.CANCELLEDDataGridViewCheckBoxColumn.Visible = False
        '
        'InvoiceDateDataGridViewTextBoxColumn
        '
        Me.InvoiceDateDataGridViewTextBoxColumn.DataPropertyName = "InvoiceDate"
        Me.InvoiceDateDataGridViewTextBoxColumn.HeaderText = "Ημερομηνία"
        Me.InvoiceDateDataGridViewTextBoxColumn.Name = "InvoiceDateDataGridViewTextBoxColumn"
        '
        'MyDataSeriesDataGridViewTextBoxColumn
        '
        Me.MyDataSeriesDataGridViewTextBoxColumn.DataPropertyName = "myDataSeries"
        Me.MyDataSeriesDataGridViewTextBoxColumn.HeaderText = "Σειρά myData"
        Me.MyDataSeriesDataGridViewTextBoxColumn.Name = "MyDataSeriesDataGridViewTextBoxColumn"
        Me.MyDataSeriesDataGridViewTextBoxColumn.Visible = False
        '
        'Series
        '
        Me.Series.DataPropertyName = "Series"
        Me.Series.HeaderText = "Σειρά"
        Me.Series.Name = "Series"
        '
        'InvoiceNoDataGridViewTextBoxColumn
        '
        Me.InvoiceNoDataGridViewTextBoxColumn.DataPropertyName = "InvoiceNo"
        Me.InvoiceNoDataGridViewTextBoxColumn.HeaderText = "Αριθμός"
        Me.InvoiceNoDataGridViewTextBoxColumn.Name = "InvoiceNoDataGridViewTextBoxColumn"
        '
        'CounterPartVatNumberDataGridViewTextBoxColumn
        '
        Me.CounterPartVatNumberDataGridViewTextBoxColumn.DataPropertyName = "counterPartVatNumber"
        Me.CounterPartVatNumberDataGridViewTextBoxColumn.HeaderText = "counterPartVatNumber"
        Me.CounterPartVatNumberDataGridViewTextBoxColumn.Name = "CounterPartVatNumberDataGridViewTextBoxColumn"
        Me.CounterPartVatNumberDataGridViewTextBoxColumn.Visible = False
        '
        'CounterPartNameDataGridViewTextBoxColumn
        '
        Me.CounterPartNameDataGridViewTextBoxColumn.DataPropertyName = "counterPartName"
        Me.CounterPartNameDataGridViewTextBoxColumn.HeaderText = "Υπόχρεος"
        Me.CounterPartNameDataGridViewTextBoxColumn.Name = "CounterPartNameDataGridViewTextBoxColumn"
        '
        'PaymentTypeDataGridViewTextBoxColumn
        '
        Me.PaymentTypeDataGridViewTextBoxColumn.DataPropertyName = "PaymentType"
        Me.PaymentTypeDataGridViewTextBoxColumn.HeaderText = "PaymentType"
        Me.PaymentTypeDataGridViewTextBoxColumn.Name = "PaymentTypeDataGridViewTextBoxColumn"
        Me.PaymentTypeDataGridViewTextBoxColumn.Visible = False
        '
        'PaymentInfoDataGridViewTextBoxColumn
        '
        Me.PaymentInfoDataGridViewTextBoxColumn.DataPropertyName = "PaymentInfo"
        Me.PaymentInfoDataGridViewTextBoxColumn.HeaderText = "Τρόπος Πληρωμής"
        Me.PaymentInfoDataGridViewTextBoxColumn.Name = "PaymentInfoDataGridViewTextBoxColumn"
        Me.PaymentInfoDataGridViewTextBoxColumn.Visible = False
        '
        'TotalGrossAmountDataGridViewTextBoxColumn
        '
        Me.TotalGrossAmountDataGridViewTextBoxColumn.DataPropertyName = "totalGrossAmount"
        Me.TotalGrossAmountDataGridViewTextBoxColumn.HeaderText = "Ποσό"
        Me.TotalGrossAmountDataGridViewTextBoxColumn.Name = "TotalGrossAmountDataGridViewTextBoxColumn"
        '
        'TotalNETAmountDataGridViewTextBoxColumn
        '
        Me.TotalNETAmountDataGridViewTextBoxColumn.DataPropertyName = "TotalNETAmount"
        Me.TotalNETAmountDataGridViewTextBoxColumn.HeaderText = "Καθαρό"
        Me.TotalNETAmountDataGridViewTextBoxColumn.Name = "TotalNETAmountDataGridViewTextBoxColumn"
        Me.TotalNETAmountDataGridViewTextBoxColumn.Visible = False
        '
        'TotalVatAmountDataGridViewTextBoxColumn
        '
        Me.TotalVatAmountDataGridViewTextBoxColumn.DataPropertyName = "TotalVatAmount"
        Me.TotalVatAmountDataGridViewTextBoxColumn.HeaderText = "TotalVatAmount"
        Me.TotalVatAmountDataGridViewTextBoxColumn.Name = "TotalVatAmountDataGridViewTextBoxColumn"
        Me.TotalVatAmountDataGridViewTextBoxColumn.Visible = False
        '
        'TotalTAXAmountDataGridViewTextBoxColumn
        '
        Me.TotalTAXAmountDataGridViewTextBoxColumn.DataPropertyName = "TotalTAXAmount"
        Me.TotalTAXAmountDataGridViewTextBoxColumn.HeaderText = "TotalTAXAmount"
        Me.TotalTAXAmountDataGridViewTextBoxColumn.Name = "TotalTAXAmountDataGridViewTextBoxColumn"
        Me.TotalTAXAmountDataGridViewTextBoxColumn.Visible = False
        '
        'InvoiceCurrencyDataGridViewTextBoxColumn
        '
        Me.InvoiceCurrencyDataGridViewTextBoxColumn.DataPropertyName = "InvoiceCurrency"
        Me.InvoiceCurrencyDataGridViewTextBoxColumn.HeaderText = "InvoiceCurrency"
        Me.InvoiceCurrencyDataGridViewTextBoxColumn.Name = "InvoiceCurrencyDataGridViewTextBoxColumn"
        Me.InvoiceCurrencyDataGridViewTextBoxColumn.Visible = False
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        Me.CommentsDataGridViewTextBoxColumn.Visible = False
        '
        'CounterPartStreetDataGridViewTextBoxColumn
        '
        Me.CounterPartStreetDataGridViewTextBoxColumn.DataPropertyName = "counterPartStreet"
        Me.CounterPartStreetDataGridViewTextBoxColumn.HeaderText = "counterPartStreet"
        Me.CounterPartStreetDataGridViewTextBoxColumn.Name = "CounterPartStreetDataGridViewTextBoxColumn"
        Me.CounterPartStreetDataGridViewTextBoxColumn.Visible = False
        '
        'IssuerNameDataGridViewTextBoxColumn
        '
        Me.IssuerNameDataGridViewTextBoxColumn.DataPropertyName = "IssuerName"
        Me.IssuerNameDataGridViewTextBoxColumn.HeaderText = "IssuerName"
        Me.IssuerNameDataGridViewTextBoxColumn.Name = "IssuerNameDataGridViewTextBoxColumn"
        Me.IssuerNameDataGridViewTextBoxColumn.Visible = False
        '
        'IssuerVatNumberDataGridViewTextBoxColumn
        '
        Me.IssuerVatNumberDataGridViewTextBoxColumn.DataPropertyName = "IssuerVatNumber"
        Me.IssuerVatNumberDataGridViewTextBoxColumn.HeaderText = "IssuerVatNumber"
        Me.IssuerVatNumberDataGridViewTextBoxColumn.Name = "IssuerVatNumberDataGridViewTextBoxColumn"
        Me.IssuerVatNumberDataGridViewTextBoxColumn.Visible = False
        '
        'IssuerBranchDataGridViewTextBoxColumn
        '
        Me.IssuerBranchDataGridViewTextBoxColumn.DataPropertyName = "IssuerBranch"
        Me.IssuerBranchDataGridViewTextBoxColumn.HeaderText = "IssuerBranch"
        Me.IssuerBranchDataGridViewTextBoxColumn.Name = "IssuerBranchDataGridViewTextBoxColumn"
        Me.IssuerBranchDataGridViewTextBoxColumn.Visible = False
        '
        'MarkDataGridViewTextBoxColumn
        '
        Me.MarkDataGridViewTextBoxColumn.DataPropertyName = "Mark"
        Me.MarkDataGridViewTextBoxColumn.HeaderText = "Mark"
        Me.MarkDataGridViewTextBoxColumn.Name = "MarkDataGridViewTextBoxColumn"
        '
        'MarkDateDataGridViewTextBoxColumn
        '
        Me.MarkDateDataGridViewTextBoxColumn.DataPropertyName = "MarkDate"
        Me.MarkDateDataGridViewTextBoxColumn.HeaderText = "MarkDate"
        Me.MarkDateDataGridViewTextBoxColumn.Name = "MarkDateDataGridViewTextBoxColumn"
        Me.MarkDateDataGridViewTextBoxColumn.Visible = False
        '
        'CancellationMarkDataGridViewTextBoxColumn
        '
        Me.CancellationMarkDataGridViewTextBoxColumn.DataPropertyName = "CancellationMark"
        Me.CancellationMarkDataGridViewTextBoxColumn.HeaderText = "CancellationMark"
        Me.CancellationMarkDataGridViewTextBoxColumn.Name = "CancellationMarkDataGridViewTextBoxColumn"
        Me.CancellationMarkDataGridViewTextBoxColumn.Visible = False
        '
        'CancellationDateDataGridViewTextBoxColumn
        '
        Me.CancellationDateDataGridViewTextBoxColumn.DataPropertyName = "CancellationDate"
        Me.CancellationDateDataGridViewTextBoxColumn.HeaderText = "CancellationDate"
        Me.CancellationDateDataGridViewTextBoxColumn.Name = "CancellationDateDataGridViewTextBoxColumn"
        Me.CancellationDateDataGridViewTextBoxColumn.Visible = False
        '
        'DateUpdatedDataGridViewTextBoxColumn
        '
        Me.DateUpdatedDataGridViewTextBoxColumn.DataPropertyName = "DateUpdated"
        Me.DateUpdatedDataGridViewTextBoxColumn.HeaderText = "DateUpdated"
        Me.DateUpdatedDataGridViewTextBoxColumn.Name = "DateUpdatedDataGridViewTextBoxColumn"
        Me.DateUpdatedDataGridViewTextBoxColumn.Visible = False
        '
        'MyDataResponseDataGridViewTextBoxColumn
        '
        Me.MyDataResponseDataGridViewTextBoxColumn.DataPropertyName = "myDataResponse"
        Me.MyDataResponseDataGridViewTextBoxColumn.HeaderText = "myDataResponse"
        Me.MyDataResponseDataGridViewTextBoxColumn.Name = "MyDataResponseDataGridViewTextBoxColumn"
        Me.MyDataResponseDataGridViewTextBoxColumn.Visible = False
        '
        'MyDataInvoiceTypeDataGridViewTextBoxColumn
        '
        Me.MyDataInvoiceTypeDataGridViewTextBoxColumn.DataPropertyName = "myDataInvoiceType"
        Me.MyDataInvoiceTypeDataGridViewTextBoxColumn.HeaderText = "Είδος Παραστατικού"
        Me.MyDataInvoiceTypeDataGridViewTextBoxColumn.Name = "MyDataInvoiceTypeDataGridViewTextBoxColumn"
        '
        'IsPayrollDataGridViewCheckBoxColumn
        '
        Me.IsPayrollDataGridViewCheckBoxColumn.DataPropertyName = "IsPayroll"
        Me.IsPayrollDataGridViewCheckBoxColumn.HeaderText = "IsPayroll"
        Me.IsPayrollDataGridViewCheckBoxColumn.Name = "IsPayrollDataGridViewCheckBoxColumn"
        Me.IsPayrollDataGridViewCheckBoxColumn.Visible = False
        '
        'MyDataSentDataGridViewCheckBoxColumn
        '
        Me.MyDataSentDataGridViewCheckBoxColumn.DataPropertyName = "MyDataSent"
        Me.MyDataSentDataGridViewCheckBoxColumn.HeaderText = "Αποστολή myDATA"
        Me.MyDataSentDataGridViewCheckBoxColumn.Name = "MyDataSentDataGridViewCheckBoxColumn"
        '
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = False
        Me.BindingSource1.DataMember = "Invoices"
        Me.BindingSource1.DataSource = Me.DsAADE_Invoices1
        '
        'DsAADE_Invoices1
        '
        Me.DsAADE_Invoices1.DataSetName = "dsAADE_Invoices"
        Me.DsAADE_Invoices1.EnforceConstraints = False
        Me.DsAADE_Invoices1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblSum)
        Me.Panel1.Controls.Add(Me.lblCount)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 535)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1230, 82)
        Me.Panel1.TabIndex = 8
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Goldenrod
        Me.btnCancel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnCancel.Location = New System.Drawing.Point(1087, 15)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(131, 39)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Άκυρο"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Goldenrod
        Me.btnOK.ForeColor = System.Drawing.Color.MidnightBlue
        Me.btnOK.Location = New System.Drawing.Point(922, 15)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(158, 39)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Εντάξει"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'radioBtnCheckAll
        '
        Me.radioBtnCheckAll.AutoSize = True
        Me.radioBtnCheckAll.Location = New System.Drawing.Point(925, 148)
        Me.radioBtnCheckAll.Name = "radioBtnCheckAll"
        Me.radioBtnCheckAll.Size = New System.Drawing.Size(130, 24)
        Me.radioBtnCheckAll.TabIndex = 11
        Me.radioBtnCheckAll.TabStop = True
        Me.radioBtnCheckAll.Text = "Επιλογή όλων"
        Me.radioBtnCheckAll.UseVisualStyleBackColor = True
        '
        'radioBtnUncheck
        '
        Me.radioBtnUncheck.AutoSize = True
        Me.radioBtnUncheck.Location = New System.Drawing.Point(1086, 148)
        Me.radioBtnUncheck.Name = "radioBtnUncheck"
        Me.radioBtnUncheck.Size = New System.Drawing.Size(118, 24)
        Me.radioBtnUncheck.TabIndex = 12
        Me.radioBtnUncheck.TabStop = True
        Me.radioBtnUncheck.Text = "Αποεπιλογή"
        Me.radioBtnUncheck.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnClearSchools)
        Me.Panel2.Controls.Add(Me.cmbSchoolID)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.radioBtnUncheck)
        Me.Panel2.Controls.Add(Me.radioBtnCheckAll)
        Me.Panel2.Controls.Add(Me.cmbBranches)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btnSearch)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1230, 186)
        Me.Panel2.TabIndex = 13
        '
        'cmbSchoolID
        '
        Me.cmbSchoolID.DataSource = Me.BindingSourceSchools
        Me.cmbSchoolID.DisplayMember = "NAME"
        Me.cmbSchoolID.FormattingEnabled = True
        Me.cmbSchoolID.Location = New System.Drawing.Point(416, 65)
        Me.cmbSchoolID.Name = "cmbSchoolID"
        Me.cmbSchoolID.Size = New System.Drawing.Size(420, 28)
        Me.cmbSchoolID.TabIndex = 15
        Me.cmbSchoolID.ValueMember = "SCHOOL_ID"
        '
        'BindingSourceSchools
        '
        Me.BindingSourceSchools.DataMember = "SCHOOLS"
        Me.BindingSourceSchools.DataSource = Me.DsSchools1
        '
        'DsSchools1
        '
        Me.DsSchools1.DataSetName = "dsSchools"
        Me.DsSchools1.EnforceConstraints = False
        Me.DsSchools1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 20)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Επιλογή Σχολής"
        '
        'btnClearSchools
        '
        Me.btnClearSchools.BackColor = System.Drawing.Color.Transparent
        Me.btnClearSchools.Image = My.Resources.Resources.W95MBX01
        Me.btnClearSchools.Location = New System.Drawing.Point(843, 65)
        Me.btnClearSchools.Name = "btnClearSchools"
        Me.btnClearSchools.Size = New System.Drawing.Size(31, 29)
        Me.btnClearSchools.TabIndex = 16
        Me.btnClearSchools.UseVisualStyleBackColor = False
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Location = New System.Drawing.Point(22, 15)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(155, 20)
        Me.lblCount.TabIndex = 2
        Me.lblCount.Text = "Πλήθος  αποδείξεων"
        '
        'lblSum
        '
        Me.lblSum.AutoSize = True
        Me.lblSum.Location = New System.Drawing.Point(22, 41)
        Me.lblSum.Name = "lblSum"
        Me.lblSum.Size = New System.Drawing.Size(63, 20)
        Me.lblSum.TabIndex = 3
        Me.lblSum.Text = "Σύνολο"
        '
        'WaitForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1230, 617)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblStatus)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MinimizeBox = False
        Me.Name = "WaitForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ενημέρωση Προηγούμενων Παραστατικών v1.6"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceBranches, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBranches1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAADE_Invoices1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.BindingSourceSchools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSchools1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbBranches As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsAADE_Invoices1 As myDataVouchersPrevious.dsAADE_Invoices
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents radioBtnCheckAll As System.Windows.Forms.RadioButton
    Friend WithEvents radioBtnUncheck As System.Windows.Forms.RadioButton
    Friend WithEvents BindingSourceBranches As System.Windows.Forms.BindingSource
    Friend WithEvents DsBranches1 As myDataVouchersPrevious.dsBranches
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents InvoiceIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CANCELLEDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents InvoiceDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MyDataSeriesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Series As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CounterPartVatNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CounterPartNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaymentInfoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalGrossAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalNETAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalVatAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalTAXAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceCurrencyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CounterPartStreetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuerVatNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssuerBranchDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarkDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CancellationMarkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CancellationDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateUpdatedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MyDataResponseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MyDataInvoiceTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IsPayrollDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MyDataSentDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BindingSourceSchools As System.Windows.Forms.BindingSource
    Friend WithEvents DsSchools1 As myDataVouchersPrevious.dsSchools
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbSchoolID As System.Windows.Forms.ComboBox
    Friend WithEvents btnClearSchools As System.Windows.Forms.Button
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
End Class
