<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblDatabase = New System.Windows.Forms.Label()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.btnGenerateAcctNo = New System.Windows.Forms.Button()
        Me.ProgressBarCustomerAccount = New System.Windows.Forms.ProgressBar()
        Me.progressBarInstruments = New System.Windows.Forms.ProgressBar()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dataset = New CustomerAccountFixUtility.Dataset()
        Me.Additional_DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Additional_DataTableAdapter = New CustomerAccountFixUtility.DatasetTableAdapters.Additional_DataTableAdapter()
        Me.TableAdapterManager = New CustomerAccountFixUtility.DatasetTableAdapters.TableAdapterManager()
        Me.ContactsTableAdapter = New CustomerAccountFixUtility.DatasetTableAdapters.ContactsTableAdapter()
        Me.InstrumentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InstrumentsTableAdapter = New CustomerAccountFixUtility.DatasetTableAdapters.InstrumentsTableAdapter()
        Me.AdditionalDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Dataset1 = New CustomerAccountFixUtility.Dataset()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Additional_DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstrumentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdditionalDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dataset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = True
        Me.lblDatabase.Location = New System.Drawing.Point(83, 82)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(74, 17)
        Me.lblDatabase.TabIndex = 0
        Me.lblDatabase.Text = "Database : "
        '
        'lblServer
        '
        Me.lblServer.AutoSize = True
        Me.lblServer.Location = New System.Drawing.Point(83, 65)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(56, 17)
        Me.lblServer.TabIndex = 1
        Me.lblServer.Text = "Server : "
        '
        'btnGenerateAcctNo
        '
        Me.btnGenerateAcctNo.Location = New System.Drawing.Point(188, 147)
        Me.btnGenerateAcctNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGenerateAcctNo.Name = "btnGenerateAcctNo"
        Me.btnGenerateAcctNo.Size = New System.Drawing.Size(229, 58)
        Me.btnGenerateAcctNo.TabIndex = 2
        Me.btnGenerateAcctNo.Text = "Generate Account Numbers"
        Me.btnGenerateAcctNo.UseVisualStyleBackColor = True
        '
        'ProgressBarCustomerAccount
        '
        Me.ProgressBarCustomerAccount.Location = New System.Drawing.Point(58, 232)
        Me.ProgressBarCustomerAccount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBarCustomerAccount.Name = "ProgressBarCustomerAccount"
        Me.ProgressBarCustomerAccount.Size = New System.Drawing.Size(493, 25)
        Me.ProgressBarCustomerAccount.TabIndex = 3
        '
        'progressBarInstruments
        '
        Me.progressBarInstruments.Location = New System.Drawing.Point(58, 279)
        Me.progressBarInstruments.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.progressBarInstruments.Name = "progressBarInstruments"
        Me.progressBarInstruments.Size = New System.Drawing.Size(493, 25)
        Me.progressBarInstruments.TabIndex = 4
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 499)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(615, 22)
        Me.StatusStrip1.TabIndex = 6
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 17)
        '
        'ContactsBindingSource
        '
        Me.ContactsBindingSource.DataMember = "Contacts"
        Me.ContactsBindingSource.DataSource = Me.Dataset
        '
        'Dataset
        '
        Me.Dataset.DataSetName = "Dataset"
        Me.Dataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Additional_DataBindingSource
        '
        Me.Additional_DataBindingSource.DataMember = "Additional Data"
        Me.Additional_DataBindingSource.DataSource = Me.Dataset
        '
        'Additional_DataTableAdapter
        '
        Me.Additional_DataTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.Additional_DataTableAdapter = Me.Additional_DataTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CalibrationsTableAdapter = Nothing
        Me.TableAdapterManager.InstrumentsTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CustomerAccountFixUtility.DatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ContactsTableAdapter
        '
        Me.ContactsTableAdapter.ClearBeforeFill = True
        '
        'InstrumentsBindingSource
        '
        Me.InstrumentsBindingSource.DataMember = "Instruments"
        Me.InstrumentsBindingSource.DataSource = Me.Dataset
        '
        'InstrumentsTableAdapter
        '
        Me.InstrumentsTableAdapter.ClearBeforeFill = True
        '
        'AdditionalDataBindingSource
        '
        Me.AdditionalDataBindingSource.DataMember = "Additional Data"
        Me.AdditionalDataBindingSource.DataSource = Me.Dataset
        '
        'Dataset1
        '
        Me.Dataset1.DataSetName = "Dataset"
        Me.Dataset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(612, 496)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.btnGenerateAcctNo)
        Me.TabPage1.Controls.Add(Me.ProgressBarCustomerAccount)
        Me.TabPage1.Controls.Add(Me.progressBarInstruments)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(604, 466)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Contact Account Number"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.Controls.Add(Me.lblDatabase)
        Me.TabPage2.Controls.Add(Me.lblServer)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(977, 466)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "About"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(615, 521)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cyvonia - Customer Account ID Generator"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Additional_DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstrumentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdditionalDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dataset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDatabase As System.Windows.Forms.Label
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents btnGenerateAcctNo As System.Windows.Forms.Button
    Friend WithEvents Dataset As Dataset
    Friend WithEvents Additional_DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Additional_DataTableAdapter As DatasetTableAdapters.Additional_DataTableAdapter
    Friend WithEvents TableAdapterManager As DatasetTableAdapters.TableAdapterManager
    Friend WithEvents ContactsTableAdapter As DatasetTableAdapters.ContactsTableAdapter
    Friend WithEvents ProgressBarCustomerAccount As System.Windows.Forms.ProgressBar
    Friend WithEvents InstrumentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InstrumentsTableAdapter As DatasetTableAdapters.InstrumentsTableAdapter
    Friend WithEvents progressBarInstruments As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents lblStatus As ToolStripStatusLabel
    Friend WithEvents ContactsBindingSource As BindingSource
    Friend WithEvents AdditionalDataBindingSource As BindingSource
    Friend WithEvents Dataset1 As Dataset
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
End Class
