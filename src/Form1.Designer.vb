Namespace GridTest
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.BBSCombo = New MicroFour.StrataFrame.Business.BusinessBindingSource(Me.components)
        Me.CustomersBO2 = New GridTest.CustomersBO(Me.components)
        Me.BBSGrid = New MicroFour.StrataFrame.Business.BusinessBindingSource(Me.components)
        Me.CustomersBO1 = New GridTest.CustomersBO(Me.components)
        Me.CustpkDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CustCompanyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPrefixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustFirstNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustMiddleNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustLastNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustSuffixDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustAddress1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustAddress2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPostalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCountryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustEmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneDayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneNightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustCreatedDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustVersionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustpkDataGridViewComboBoxColumn, Me.CustCompanyDataGridViewTextBoxColumn, Me.CustPrefixDataGridViewTextBoxColumn, Me.CustFirstNameDataGridViewTextBoxColumn, Me.CustMiddleNameDataGridViewTextBoxColumn, Me.CustLastNameDataGridViewTextBoxColumn, Me.CustSuffixDataGridViewTextBoxColumn, Me.CustAddress1DataGridViewTextBoxColumn, Me.CustAddress2DataGridViewTextBoxColumn, Me.CustCityDataGridViewTextBoxColumn, Me.CustStateDataGridViewTextBoxColumn, Me.CustPostalDataGridViewTextBoxColumn, Me.CustCountryDataGridViewTextBoxColumn, Me.CustEmailDataGridViewTextBoxColumn, Me.CustPhoneDayDataGridViewTextBoxColumn, Me.CustPhoneDayTypeDataGridViewTextBoxColumn, Me.CustPhoneNightDataGridViewTextBoxColumn, Me.CustPhoneNightTypeDataGridViewTextBoxColumn, Me.CustCreatedDataGridViewTextBoxColumn, Me.CustVersionDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.BBSGrid
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(672, 353)
        Me.DataGridView1.TabIndex = 0
        '
        'BBSCombo
        '
        Me.BBSCombo.BusinessObject = Me.CustomersBO2
        Me.BBSCombo.ParentForm = Me
        '
        'CustomersBO2
        '
        Me.CustomersBO2.ParentContainer = Me
        Me.CustomersBO2.SynchronizingObject = Me
        '
        'BBSGrid
        '
        Me.BBSGrid.BusinessObject = Me.CustomersBO1
        Me.BBSGrid.ParentForm = Me
        '
        'CustomersBO1
        '
        Me.CustomersBO1.ParentContainer = Me
        Me.CustomersBO1.SynchronizingObject = Me
        '
        'CustpkDataGridViewComboBoxColumn
        '
        Me.CustpkDataGridViewComboBoxColumn.DataPropertyName = "cust_pk"
        Me.CustpkDataGridViewComboBoxColumn.DataSource = Me.BBSCombo
        Me.CustpkDataGridViewComboBoxColumn.DisplayMember = "cust_LastName"
        Me.CustpkDataGridViewComboBoxColumn.HeaderText = "cust_pk"
        Me.CustpkDataGridViewComboBoxColumn.Name = "CustpkDataGridViewComboBoxColumn"
        Me.CustpkDataGridViewComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustpkDataGridViewComboBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CustpkDataGridViewComboBoxColumn.ValueMember = "cust_pk"
        '
        'CustCompanyDataGridViewTextBoxColumn
        '
        Me.CustCompanyDataGridViewTextBoxColumn.DataPropertyName = "cust_Company"
        Me.CustCompanyDataGridViewTextBoxColumn.HeaderText = "cust_Company"
        Me.CustCompanyDataGridViewTextBoxColumn.Name = "CustCompanyDataGridViewTextBoxColumn"
        '
        'CustPrefixDataGridViewTextBoxColumn
        '
        Me.CustPrefixDataGridViewTextBoxColumn.DataPropertyName = "cust_Prefix"
        Me.CustPrefixDataGridViewTextBoxColumn.HeaderText = "cust_Prefix"
        Me.CustPrefixDataGridViewTextBoxColumn.Name = "CustPrefixDataGridViewTextBoxColumn"
        '
        'CustFirstNameDataGridViewTextBoxColumn
        '
        Me.CustFirstNameDataGridViewTextBoxColumn.DataPropertyName = "cust_FirstName"
        Me.CustFirstNameDataGridViewTextBoxColumn.HeaderText = "cust_FirstName"
        Me.CustFirstNameDataGridViewTextBoxColumn.Name = "CustFirstNameDataGridViewTextBoxColumn"
        '
        'CustMiddleNameDataGridViewTextBoxColumn
        '
        Me.CustMiddleNameDataGridViewTextBoxColumn.DataPropertyName = "cust_MiddleName"
        Me.CustMiddleNameDataGridViewTextBoxColumn.HeaderText = "cust_MiddleName"
        Me.CustMiddleNameDataGridViewTextBoxColumn.Name = "CustMiddleNameDataGridViewTextBoxColumn"
        '
        'CustLastNameDataGridViewTextBoxColumn
        '
        Me.CustLastNameDataGridViewTextBoxColumn.DataPropertyName = "cust_LastName"
        Me.CustLastNameDataGridViewTextBoxColumn.HeaderText = "cust_LastName"
        Me.CustLastNameDataGridViewTextBoxColumn.Name = "CustLastNameDataGridViewTextBoxColumn"
        '
        'CustSuffixDataGridViewTextBoxColumn
        '
        Me.CustSuffixDataGridViewTextBoxColumn.DataPropertyName = "cust_Suffix"
        Me.CustSuffixDataGridViewTextBoxColumn.HeaderText = "cust_Suffix"
        Me.CustSuffixDataGridViewTextBoxColumn.Name = "CustSuffixDataGridViewTextBoxColumn"
        '
        'CustAddress1DataGridViewTextBoxColumn
        '
        Me.CustAddress1DataGridViewTextBoxColumn.DataPropertyName = "cust_Address1"
        Me.CustAddress1DataGridViewTextBoxColumn.HeaderText = "cust_Address1"
        Me.CustAddress1DataGridViewTextBoxColumn.Name = "CustAddress1DataGridViewTextBoxColumn"
        '
        'CustAddress2DataGridViewTextBoxColumn
        '
        Me.CustAddress2DataGridViewTextBoxColumn.DataPropertyName = "cust_Address2"
        Me.CustAddress2DataGridViewTextBoxColumn.HeaderText = "cust_Address2"
        Me.CustAddress2DataGridViewTextBoxColumn.Name = "CustAddress2DataGridViewTextBoxColumn"
        '
        'CustCityDataGridViewTextBoxColumn
        '
        Me.CustCityDataGridViewTextBoxColumn.DataPropertyName = "cust_City"
        Me.CustCityDataGridViewTextBoxColumn.HeaderText = "cust_City"
        Me.CustCityDataGridViewTextBoxColumn.Name = "CustCityDataGridViewTextBoxColumn"
        '
        'CustStateDataGridViewTextBoxColumn
        '
        Me.CustStateDataGridViewTextBoxColumn.DataPropertyName = "cust_State"
        Me.CustStateDataGridViewTextBoxColumn.HeaderText = "cust_State"
        Me.CustStateDataGridViewTextBoxColumn.Name = "CustStateDataGridViewTextBoxColumn"
        '
        'CustPostalDataGridViewTextBoxColumn
        '
        Me.CustPostalDataGridViewTextBoxColumn.DataPropertyName = "cust_Postal"
        Me.CustPostalDataGridViewTextBoxColumn.HeaderText = "cust_Postal"
        Me.CustPostalDataGridViewTextBoxColumn.Name = "CustPostalDataGridViewTextBoxColumn"
        '
        'CustCountryDataGridViewTextBoxColumn
        '
        Me.CustCountryDataGridViewTextBoxColumn.DataPropertyName = "cust_Country"
        Me.CustCountryDataGridViewTextBoxColumn.HeaderText = "cust_Country"
        Me.CustCountryDataGridViewTextBoxColumn.Name = "CustCountryDataGridViewTextBoxColumn"
        '
        'CustEmailDataGridViewTextBoxColumn
        '
        Me.CustEmailDataGridViewTextBoxColumn.DataPropertyName = "cust_Email"
        Me.CustEmailDataGridViewTextBoxColumn.HeaderText = "cust_Email"
        Me.CustEmailDataGridViewTextBoxColumn.Name = "CustEmailDataGridViewTextBoxColumn"
        '
        'CustPhoneDayDataGridViewTextBoxColumn
        '
        Me.CustPhoneDayDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneDay"
        Me.CustPhoneDayDataGridViewTextBoxColumn.HeaderText = "cust_PhoneDay"
        Me.CustPhoneDayDataGridViewTextBoxColumn.Name = "CustPhoneDayDataGridViewTextBoxColumn"
        '
        'CustPhoneDayTypeDataGridViewTextBoxColumn
        '
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneDayType"
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn.HeaderText = "cust_PhoneDayType"
        Me.CustPhoneDayTypeDataGridViewTextBoxColumn.Name = "CustPhoneDayTypeDataGridViewTextBoxColumn"
        '
        'CustPhoneNightDataGridViewTextBoxColumn
        '
        Me.CustPhoneNightDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneNight"
        Me.CustPhoneNightDataGridViewTextBoxColumn.HeaderText = "cust_PhoneNight"
        Me.CustPhoneNightDataGridViewTextBoxColumn.Name = "CustPhoneNightDataGridViewTextBoxColumn"
        '
        'CustPhoneNightTypeDataGridViewTextBoxColumn
        '
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn.DataPropertyName = "cust_PhoneNightType"
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn.HeaderText = "cust_PhoneNightType"
        Me.CustPhoneNightTypeDataGridViewTextBoxColumn.Name = "CustPhoneNightTypeDataGridViewTextBoxColumn"
        '
        'CustCreatedDataGridViewTextBoxColumn
        '
        Me.CustCreatedDataGridViewTextBoxColumn.DataPropertyName = "cust_Created"
        Me.CustCreatedDataGridViewTextBoxColumn.HeaderText = "cust_Created"
        Me.CustCreatedDataGridViewTextBoxColumn.Name = "CustCreatedDataGridViewTextBoxColumn"
        '
        'CustVersionDataGridViewTextBoxColumn
        '
        Me.CustVersionDataGridViewTextBoxColumn.DataPropertyName = "cust_Version"
        Me.CustVersionDataGridViewTextBoxColumn.HeaderText = "cust_Version"
        Me.CustVersionDataGridViewTextBoxColumn.Name = "CustVersionDataGridViewTextBoxColumn"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 496)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.PrimaryBusinessObject = Me.CustomersBO1
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CustomersBO1 As GridTest.CustomersBO
    Friend WithEvents BBSGrid As MicroFour.StrataFrame.Business.BusinessBindingSource
    Friend WithEvents CustomersBO2 As GridTest.CustomersBO
    Friend WithEvents BBSCombo As MicroFour.StrataFrame.Business.BusinessBindingSource
    Friend WithEvents CustpkDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CustCompanyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPrefixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustFirstNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustMiddleNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustLastNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustSuffixDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustAddress1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustAddress2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPostalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCountryDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustEmailDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneDayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneDayTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneNightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustPhoneNightTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustCreatedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustVersionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
End Namespace
