Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Private tableContacts As ContactsDataTable
    
    Private tableInstruments As InstrumentsDataTable
    
    Private tableCalibrations As CalibrationsDataTable
    
    Private tableAdditional_Data As Additional_DataDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            Return Me.tableContacts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Instruments() As InstrumentsDataTable
        Get
            Return Me.tableInstruments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Additional_Data() As Additional_DataDataTable
        Get
            Return Me.tableAdditional_Data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.tableContacts = CType(MyBase.Tables("Contacts"),ContactsDataTable)
        If (Not (Me.tableContacts) Is Nothing) Then
            Me.tableContacts.InitVars
        End If
        Me.tableInstruments = CType(MyBase.Tables("Instruments"),InstrumentsDataTable)
        If (Not (Me.tableInstruments) Is Nothing) Then
            Me.tableInstruments.InitVars
        End If
        Me.tableCalibrations = CType(MyBase.Tables("Calibrations"),CalibrationsDataTable)
        If (Not (Me.tableCalibrations) Is Nothing) Then
            Me.tableCalibrations.InitVars
        End If
        Me.tableAdditional_Data = CType(MyBase.Tables("Additional Data"),Additional_DataDataTable)
        If (Not (Me.tableAdditional_Data) Is Nothing) Then
            Me.tableAdditional_Data.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Dataset"
        Me.Namespace = "http://tempuri.org/Dataset.xsd"
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableContacts = New ContactsDataTable()
        MyBase.Tables.Add(Me.tableContacts)
        Me.tableInstruments = New InstrumentsDataTable()
        MyBase.Tables.Add(Me.tableInstruments)
        Me.tableCalibrations = New CalibrationsDataTable()
        MyBase.Tables.Add(Me.tableCalibrations)
        Me.tableAdditional_Data = New Additional_DataDataTable()
        MyBase.Tables.Add(Me.tableAdditional_Data)
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub InstrumentsRowChangeEventHandler(ByVal sender As Object, ByVal e As InstrumentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CalibrationsRowChangeEventHandler(ByVal sender As Object, ByVal e As CalibrationsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Additional_DataRowChangeEventHandler(ByVal sender As Object, ByVal e As Additional_DataRowChangeEvent)
    
    Partial Public Class ContactsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContactsRow)
        
        Private columnAccount_No As Global.System.Data.DataColumn
        
        Private columnCompany_Name As Global.System.Data.DataColumn
        
        Private columnAdd1 As Global.System.Data.DataColumn
        
        Private columnAdd2 As Global.System.Data.DataColumn
        
        Private columnAdd3 As Global.System.Data.DataColumn
        
        Private columnAdd4 As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnPostcode As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnCalibration_Contract_no As Global.System.Data.DataColumn
        
        Private columnLast_Updated As Global.System.Data.DataColumn
        
        Private _columnGood_bad_new As Global.System.Data.DataColumn
        
        Private columnISO As Global.System.Data.DataColumn
        
        Private columnNAMAS As Global.System.Data.DataColumn
        
        Private columnMechLab As Global.System.Data.DataColumn
        
        Private columnDCLFLAb As Global.System.Data.DataColumn
        
        Private columnPresLab As Global.System.Data.DataColumn
        
        Private columnRFLab As Global.System.Data.DataColumn
        
        Private columnCompanyType As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnJob_Func_1 As Global.System.Data.DataColumn
        
        Private columnExt_1 As Global.System.Data.DataColumn
        
        Private columnFAX_1 As Global.System.Data.DataColumn
        
        Private columnEMAIL_1 As Global.System.Data.DataColumn
        
        Private columnLast_Contact_1 As Global.System.Data.DataColumn
        
        Private columnContact_Name_2 As Global.System.Data.DataColumn
        
        Private columnJob_Func_2 As Global.System.Data.DataColumn
        
        Private columnExt_2 As Global.System.Data.DataColumn
        
        Private columnFAX_2 As Global.System.Data.DataColumn
        
        Private columnEMAIL_2 As Global.System.Data.DataColumn
        
        Private columnContact_Name_3 As Global.System.Data.DataColumn
        
        Private columnJob_Func_3 As Global.System.Data.DataColumn
        
        Private columnExt_3 As Global.System.Data.DataColumn
        
        Private columnFAX_3 As Global.System.Data.DataColumn
        
        Private columnEMAIL_3 As Global.System.Data.DataColumn
        
        Private columnLast_Contact_3 As Global.System.Data.DataColumn
        
        Private columnContact_Name_4 As Global.System.Data.DataColumn
        
        Private columnJob_Func_4 As Global.System.Data.DataColumn
        
        Private columnExt_4 As Global.System.Data.DataColumn
        
        Private columnFAX_4 As Global.System.Data.DataColumn
        
        Private columnEMAIL_4 As Global.System.Data.DataColumn
        
        Private columnLast_Contact_4 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_1 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_1 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_1 As Global.System.Data.DataColumn
        
        Private columnComments_1 As Global.System.Data.DataColumn
        
        Private columnSerial_no1 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_2 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_2 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_2 As Global.System.Data.DataColumn
        
        Private columnComments_2 As Global.System.Data.DataColumn
        
        Private columnSerial_no2 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_3 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_3 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_3 As Global.System.Data.DataColumn
        
        Private columnComments_3 As Global.System.Data.DataColumn
        
        Private columnSerial_no3 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_4 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_4 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_4 As Global.System.Data.DataColumn
        
        Private columnComments_4 As Global.System.Data.DataColumn
        
        Private columnSerial_no4 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_5 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_5 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_5 As Global.System.Data.DataColumn
        
        Private columnComments_5 As Global.System.Data.DataColumn
        
        Private columnSerial_no5 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_6 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_6 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_6 As Global.System.Data.DataColumn
        
        Private columnComments_6 As Global.System.Data.DataColumn
        
        Private columnSerial_no6 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_7 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_7 As Global.System.Data.DataColumn
        
        Private columnComments_7 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_8 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_8 As Global.System.Data.DataColumn
        
        Private columnComments_8 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_9 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_9 As Global.System.Data.DataColumn
        
        Private columnComments_9 As Global.System.Data.DataColumn
        
        Private columnProduct_Desc_10 As Global.System.Data.DataColumn
        
        Private columnProduct_Status_10 As Global.System.Data.DataColumn
        
        Private columnComments_10 As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnRecontact_Date As Global.System.Data.DataColumn
        
        Private columnDo_not_include_in_mail_shot As Global.System.Data.DataColumn
        
        Private columnReason_For_ReContact As Global.System.Data.DataColumn
        
        Private columnSite As Global.System.Data.DataColumn
        
        Private columnDeptHead As Global.System.Data.DataColumn
        
        Private columnDept As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnRecall_Include As Global.System.Data.DataColumn
        
        Private columnRecall_Collate As Global.System.Data.DataColumn
        
        Private columnCollect_Region As Global.System.Data.DataColumn
        
        Private columnCollect_Date As Global.System.Data.DataColumn
        
        Private columnMailshot As Global.System.Data.DataColumn
        
        Private columnCarriage_Type As Global.System.Data.DataColumn
        
        Private columnContract As Global.System.Data.DataColumn
        
        Private columnInv_Account_No As Global.System.Data.DataColumn
        
        Private columnInv_Contact_Name As Global.System.Data.DataColumn
        
        Private columnInv_Company_Name As Global.System.Data.DataColumn
        
        Private columnInv_Add1 As Global.System.Data.DataColumn
        
        Private columnInv_Add2 As Global.System.Data.DataColumn
        
        Private columnInv_Add3 As Global.System.Data.DataColumn
        
        Private columnInv_Add4 As Global.System.Data.DataColumn
        
        Private columnInv_County As Global.System.Data.DataColumn
        
        Private columnInv_Postcode As Global.System.Data.DataColumn
        
        Private columnInv_Country As Global.System.Data.DataColumn
        
        Private columnInv_Tel As Global.System.Data.DataColumn
        
        Private columnInv_Fax As Global.System.Data.DataColumn
        
        Private columnInv_Email As Global.System.Data.DataColumn
        
        Private columnExclude As Global.System.Data.DataColumn
        
        Private columnDate_Created As Global.System.Data.DataColumn
        
        Private columnNumber_of_employees As Global.System.Data.DataColumn
        
        Private columnLab_number As Global.System.Data.DataColumn
        
        Private columnLast_Contact_2 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_7 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_8 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_9 As Global.System.Data.DataColumn
        
        Private columnProduct_Date_10 As Global.System.Data.DataColumn
        
        Private columnCollect_Frequency As Global.System.Data.DataColumn
        
        Private columnCollect_Cost As Global.System.Data.DataColumn
        
        Private columnSupport_Type As Global.System.Data.DataColumn
        
        Private columnCarriage_Cost As Global.System.Data.DataColumn
        
        Private columnVAT_Rate As Global.System.Data.DataColumn
        
        Private columnLast_Update_SQL As Global.System.Data.DataColumn
        
        Private columnDefault_Currency As Global.System.Data.DataColumn
        
        Private columnCreditHold As Global.System.Data.DataColumn
        
        Private columnProblem As Global.System.Data.DataColumn
        
        Private columnMailshot_Ref As Global.System.Data.DataColumn
        
        Private columnMailshot_Log As Global.System.Data.DataColumn
        
        Private columnMailshot_Date As Global.System.Data.DataColumn
        
        Private columnDisc_5_Qty_3 As Global.System.Data.DataColumn
        
        Private columnDisc_5_Qty_2 As Global.System.Data.DataColumn
        
        Private columnDisc_5_Qty_1 As Global.System.Data.DataColumn
        
        Private columnDisc_5_Stock As Global.System.Data.DataColumn
        
        Private columnDisc_4_Qty_3 As Global.System.Data.DataColumn
        
        Private columnDisc_4_Qty_2 As Global.System.Data.DataColumn
        
        Private columnDisc_4_Qty_1 As Global.System.Data.DataColumn
        
        Private columnCreated_By As Global.System.Data.DataColumn
        
        Private columnDisc_1_Stock As Global.System.Data.DataColumn
        
        Private columnDisc_1_Qty_1 As Global.System.Data.DataColumn
        
        Private columnDisc_1_Qty_2 As Global.System.Data.DataColumn
        
        Private columnDisc_1_Qty_3 As Global.System.Data.DataColumn
        
        Private columnDisc_2_Stock As Global.System.Data.DataColumn
        
        Private columnDisc_2_Qty_1 As Global.System.Data.DataColumn
        
        Private columnDisc_2_Qty_2 As Global.System.Data.DataColumn
        
        Private columnDisc_2_Qty_3 As Global.System.Data.DataColumn
        
        Private columnDisc_3_Stock As Global.System.Data.DataColumn
        
        Private columnDisc_3_Qty_1 As Global.System.Data.DataColumn
        
        Private columnDisc_3_Qty_2 As Global.System.Data.DataColumn
        
        Private columnDisc_3_Qty_3 As Global.System.Data.DataColumn
        
        Private columnDisc_4_Stock As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contacts"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Account_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccount_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Company_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Add1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Add2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Add3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Add4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdd4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Calibration_Contract_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalibration_Contract_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_UpdatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Updated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _Good_bad_newColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGood_bad_new
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAMASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MechLabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMechLab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DCLFLAbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCLFLAb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PresLabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresLab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RFLabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRFLab
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompanyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_Func_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Func_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ext_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAX_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_Contact_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Contact_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Contact_Name_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Name_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_Func_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Func_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ext_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAX_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Contact_Name_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Name_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_Func_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Func_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ext_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAX_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_Contact_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Contact_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Contact_Name_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact_Name_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_Func_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Func_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ext_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExt_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAX_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMAIL_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAIL_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_Contact_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Contact_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_no2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_no3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_no4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_no5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_no6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Desc_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Desc_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Status_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Status_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comments_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Recontact_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecontact_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Do_not_include_in_mail_shotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_not_include_in_mail_shot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reason_For_ReContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReason_For_ReContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeptHeadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptHead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Recall_IncludeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecall_Include
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Recall_CollateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecall_Collate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Collect_RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollect_Region
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Collect_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollect_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MailshotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailshot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Carriage_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriage_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Account_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Account_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Contact_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Contact_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Company_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Company_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Add1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Add1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Add2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Add2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Add3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Add3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_Add4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Add4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_County
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Postcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Country
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inv_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInv_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExcludeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExclude
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Created
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Number_of_employeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_employees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_numberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_Contact_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Contact_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Product_Date_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnProduct_Date_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Collect_FrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollect_Frequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Collect_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollect_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Support_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupport_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Carriage_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarriage_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VAT_RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT_Rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Last_Update_SQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Update_SQL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Default_CurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault_Currency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CreditHoldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditHold
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProblemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProblem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mailshot_RefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailshot_Ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mailshot_LogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailshot_Log
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mailshot_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailshot_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_5_Qty_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_5_Qty_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_5_Qty_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_5_Qty_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_5_Qty_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_5_Qty_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_5_StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_5_Stock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_4_Qty_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_4_Qty_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_4_Qty_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_4_Qty_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_4_Qty_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_4_Qty_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Created_ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated_By
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_1_StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_1_Stock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_1_Qty_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_1_Qty_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_1_Qty_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_1_Qty_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Disc_1_Qty_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisc_1_Qty_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAccount_No = MyBase.Columns("Account_No")
            Me.columnCompany_Name = MyBase.Columns("Company_Name")
            Me.columnAdd1 = MyBase.Columns("Add1")
            Me.columnAdd2 = MyBase.Columns("Add2")
            Me.columnAdd3 = MyBase.Columns("Add3")
            Me.columnAdd4 = MyBase.Columns("Add4")
            Me.columnCounty = MyBase.Columns("County")
            Me.columnPostcode = MyBase.Columns("Postcode")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCalibration_Contract_no = MyBase.Columns("Calibration Contract no")
            Me.columnLast_Updated = MyBase.Columns("Last_Updated")
            Me._columnGood_bad_new = MyBase.Columns("Good,bad,new")
            Me.columnISO = MyBase.Columns("ISO")
            Me.columnNAMAS = MyBase.Columns("NAMAS")
            Me.columnMechLab = MyBase.Columns("MechLab")
            Me.columnDCLFLAb = MyBase.Columns("DCLFLAb")
            Me.columnPresLab = MyBase.Columns("PresLab")
            Me.columnRFLab = MyBase.Columns("RFLab")
            Me.columnCompanyType = MyBase.Columns("CompanyType")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnJob_Func_1 = MyBase.Columns("Job Func 1")
            Me.columnExt_1 = MyBase.Columns("Ext 1")
            Me.columnFAX_1 = MyBase.Columns("FAX 1")
            Me.columnEMAIL_1 = MyBase.Columns("EMAIL 1")
            Me.columnLast_Contact_1 = MyBase.Columns("Last Contact 1")
            Me.columnContact_Name_2 = MyBase.Columns("Contact Name 2")
            Me.columnJob_Func_2 = MyBase.Columns("Job Func 2")
            Me.columnExt_2 = MyBase.Columns("Ext 2")
            Me.columnFAX_2 = MyBase.Columns("FAX 2")
            Me.columnEMAIL_2 = MyBase.Columns("EMAIL 2")
            Me.columnContact_Name_3 = MyBase.Columns("Contact Name 3")
            Me.columnJob_Func_3 = MyBase.Columns("Job Func 3")
            Me.columnExt_3 = MyBase.Columns("Ext 3")
            Me.columnFAX_3 = MyBase.Columns("FAX 3")
            Me.columnEMAIL_3 = MyBase.Columns("EMAIL 3")
            Me.columnLast_Contact_3 = MyBase.Columns("Last Contact 3")
            Me.columnContact_Name_4 = MyBase.Columns("Contact Name 4")
            Me.columnJob_Func_4 = MyBase.Columns("Job Func 4")
            Me.columnExt_4 = MyBase.Columns("Ext 4")
            Me.columnFAX_4 = MyBase.Columns("FAX 4")
            Me.columnEMAIL_4 = MyBase.Columns("EMAIL 4")
            Me.columnLast_Contact_4 = MyBase.Columns("Last Contact 4")
            Me.columnProduct_Desc_1 = MyBase.Columns("Product Desc 1")
            Me.columnProduct_Date_1 = MyBase.Columns("Product Date 1")
            Me.columnProduct_Status_1 = MyBase.Columns("Product Status 1")
            Me.columnComments_1 = MyBase.Columns("Comments 1")
            Me.columnSerial_no1 = MyBase.Columns("Serial no1")
            Me.columnProduct_Desc_2 = MyBase.Columns("Product Desc 2")
            Me.columnProduct_Date_2 = MyBase.Columns("Product Date 2")
            Me.columnProduct_Status_2 = MyBase.Columns("Product Status 2")
            Me.columnComments_2 = MyBase.Columns("Comments 2")
            Me.columnSerial_no2 = MyBase.Columns("Serial no2")
            Me.columnProduct_Desc_3 = MyBase.Columns("Product Desc 3")
            Me.columnProduct_Date_3 = MyBase.Columns("Product Date 3")
            Me.columnProduct_Status_3 = MyBase.Columns("Product Status 3")
            Me.columnComments_3 = MyBase.Columns("Comments 3")
            Me.columnSerial_no3 = MyBase.Columns("Serial no3")
            Me.columnProduct_Desc_4 = MyBase.Columns("Product Desc 4")
            Me.columnProduct_Date_4 = MyBase.Columns("Product Date 4")
            Me.columnProduct_Status_4 = MyBase.Columns("Product Status 4")
            Me.columnComments_4 = MyBase.Columns("Comments 4")
            Me.columnSerial_no4 = MyBase.Columns("Serial no4")
            Me.columnProduct_Desc_5 = MyBase.Columns("Product Desc 5")
            Me.columnProduct_Date_5 = MyBase.Columns("Product Date 5")
            Me.columnProduct_Status_5 = MyBase.Columns("Product Status 5")
            Me.columnComments_5 = MyBase.Columns("Comments 5")
            Me.columnSerial_no5 = MyBase.Columns("Serial no5")
            Me.columnProduct_Desc_6 = MyBase.Columns("Product Desc 6")
            Me.columnProduct_Date_6 = MyBase.Columns("Product Date 6")
            Me.columnProduct_Status_6 = MyBase.Columns("Product Status 6")
            Me.columnComments_6 = MyBase.Columns("Comments 6")
            Me.columnSerial_no6 = MyBase.Columns("Serial no6")
            Me.columnProduct_Desc_7 = MyBase.Columns("Product Desc 7")
            Me.columnProduct_Status_7 = MyBase.Columns("Product Status 7")
            Me.columnComments_7 = MyBase.Columns("Comments 7")
            Me.columnProduct_Desc_8 = MyBase.Columns("Product Desc 8")
            Me.columnProduct_Status_8 = MyBase.Columns("Product Status 8")
            Me.columnComments_8 = MyBase.Columns("Comments 8")
            Me.columnProduct_Desc_9 = MyBase.Columns("Product Desc 9")
            Me.columnProduct_Status_9 = MyBase.Columns("Product Status 9")
            Me.columnComments_9 = MyBase.Columns("Comments 9")
            Me.columnProduct_Desc_10 = MyBase.Columns("Product Desc 10")
            Me.columnProduct_Status_10 = MyBase.Columns("Product Status 10")
            Me.columnComments_10 = MyBase.Columns("Comments 10")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnRecontact_Date = MyBase.Columns("Recontact Date")
            Me.columnDo_not_include_in_mail_shot = MyBase.Columns("Do not include in mail shot")
            Me.columnReason_For_ReContact = MyBase.Columns("Reason For ReContact")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnDeptHead = MyBase.Columns("DeptHead")
            Me.columnDept = MyBase.Columns("Dept")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnRecall_Include = MyBase.Columns("Recall_Include")
            Me.columnRecall_Collate = MyBase.Columns("Recall_Collate")
            Me.columnCollect_Region = MyBase.Columns("Collect Region")
            Me.columnCollect_Date = MyBase.Columns("Collect Date")
            Me.columnMailshot = MyBase.Columns("Mailshot")
            Me.columnCarriage_Type = MyBase.Columns("Carriage Type")
            Me.columnContract = MyBase.Columns("Contract")
            Me.columnInv_Account_No = MyBase.Columns("Inv_Account_No")
            Me.columnInv_Contact_Name = MyBase.Columns("Inv_Contact_Name")
            Me.columnInv_Company_Name = MyBase.Columns("Inv_Company_Name")
            Me.columnInv_Add1 = MyBase.Columns("Inv_Add1")
            Me.columnInv_Add2 = MyBase.Columns("Inv_Add2")
            Me.columnInv_Add3 = MyBase.Columns("Inv_Add3")
            Me.columnInv_Add4 = MyBase.Columns("Inv_Add4")
            Me.columnInv_County = MyBase.Columns("Inv_County")
            Me.columnInv_Postcode = MyBase.Columns("Inv_Postcode")
            Me.columnInv_Country = MyBase.Columns("Inv_Country")
            Me.columnInv_Tel = MyBase.Columns("Inv_Tel")
            Me.columnInv_Fax = MyBase.Columns("Inv_Fax")
            Me.columnInv_Email = MyBase.Columns("Inv_Email")
            Me.columnExclude = MyBase.Columns("Exclude")
            Me.columnDate_Created = MyBase.Columns("Date_Created")
            Me.columnNumber_of_employees = MyBase.Columns("Number of employees")
            Me.columnLab_number = MyBase.Columns("Lab number")
            Me.columnLast_Contact_2 = MyBase.Columns("Last Contact 2")
            Me.columnProduct_Date_7 = MyBase.Columns("Product Date 7")
            Me.columnProduct_Date_8 = MyBase.Columns("Product Date 8")
            Me.columnProduct_Date_9 = MyBase.Columns("Product Date 9")
            Me.columnProduct_Date_10 = MyBase.Columns("Product Date 10")
            Me.columnCollect_Frequency = MyBase.Columns("Collect Frequency")
            Me.columnCollect_Cost = MyBase.Columns("Collect Cost")
            Me.columnSupport_Type = MyBase.Columns("Support Type")
            Me.columnCarriage_Cost = MyBase.Columns("Carriage Cost")
            Me.columnVAT_Rate = MyBase.Columns("VAT Rate")
            Me.columnLast_Update_SQL = MyBase.Columns("Last_Update_SQL")
            Me.columnDefault_Currency = MyBase.Columns("Default_Currency")
            Me.columnCreditHold = MyBase.Columns("CreditHold")
            Me.columnProblem = MyBase.Columns("Problem")
            Me.columnMailshot_Ref = MyBase.Columns("Mailshot_Ref")
            Me.columnMailshot_Log = MyBase.Columns("Mailshot_Log")
            Me.columnMailshot_Date = MyBase.Columns("Mailshot_Date")
            Me.columnDisc_5_Qty_3 = MyBase.Columns("Disc_5_Qty_3")
            Me.columnDisc_5_Qty_2 = MyBase.Columns("Disc_5_Qty_2")
            Me.columnDisc_5_Qty_1 = MyBase.Columns("Disc_5_Qty_1")
            Me.columnDisc_5_Stock = MyBase.Columns("Disc_5_Stock")
            Me.columnDisc_4_Qty_3 = MyBase.Columns("Disc_4_Qty_3")
            Me.columnDisc_4_Qty_2 = MyBase.Columns("Disc_4_Qty_2")
            Me.columnDisc_4_Qty_1 = MyBase.Columns("Disc_4_Qty_1")
            Me.columnCreated_By = MyBase.Columns("Created_By")
            Me.columnDisc_1_Stock = MyBase.Columns("Disc_1_Stock")
            Me.columnDisc_1_Qty_1 = MyBase.Columns("Disc_1_Qty_1")
            Me.columnDisc_1_Qty_2 = MyBase.Columns("Disc_1_Qty_2")
            Me.columnDisc_1_Qty_3 = MyBase.Columns("Disc_1_Qty_3")
            Me.columnDisc_2_Stock = MyBase.Columns("Disc_2_Stock")
            Me.columnDisc_2_Qty_1 = MyBase.Columns("Disc_2_Qty_1")
            Me.columnDisc_2_Qty_2 = MyBase.Columns("Disc_2_Qty_2")
            Me.columnDisc_2_Qty_3 = MyBase.Columns("Disc_2_Qty_3")
            Me.columnDisc_3_Stock = MyBase.Columns("Disc_3_Stock")
            Me.columnDisc_3_Qty_1 = MyBase.Columns("Disc_3_Qty_1")
            Me.columnDisc_3_Qty_2 = MyBase.Columns("Disc_3_Qty_2")
            Me.columnDisc_3_Qty_3 = MyBase.Columns("Disc_3_Qty_3")
            Me.columnDisc_4_Stock = MyBase.Columns("Disc_4_Stock")
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class InstrumentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As InstrumentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As InstrumentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class CalibrationsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CalibrationsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As CalibrationsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Additional_DataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Additional_DataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Additional_DataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
