Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InstrumentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of InstrumentsRow)
        
        Private columnInst_ID As Global.System.Data.DataColumn
        
        Private columnManufacturer As Global.System.Data.DataColumn
        
        Private columnModel_no As Global.System.Data.DataColumn
        
        Private columnSerial_no As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnno_certs As Global.System.Data.DataColumn
        
        Private columnStores_Code As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columncontact_Name As Global.System.Data.DataColumn
        
        Private columnInst_Cost As Global.System.Data.DataColumn
        
        Private columnCust_Acc_No As Global.System.Data.DataColumn
        
        Private columnCust_Name As Global.System.Data.DataColumn
        
        Private columnCust_Add1 As Global.System.Data.DataColumn
        
        Private columnCust_Add2 As Global.System.Data.DataColumn
        
        Private columnCust_Add3 As Global.System.Data.DataColumn
        
        Private columnCust_Add4 As Global.System.Data.DataColumn
        
        Private columnCust_Tel As Global.System.Data.DataColumn
        
        Private columnCust_Fax As Global.System.Data.DataColumn
        
        Private columnDate_Acquired As Global.System.Data.DataColumn
        
        Private columnDate_Scrapped As Global.System.Data.DataColumn
        
        Private columnComment_1 As Global.System.Data.DataColumn
        
        Private columnComment_2 As Global.System.Data.DataColumn
        
        Private columnNTCert_B As Global.System.Data.DataColumn
        
        Private columnNTCert_BA As Global.System.Data.DataColumn
        
        Private columnNAMAS_B As Global.System.Data.DataColumn
        
        Private columnNAMAS_BA As Global.System.Data.DataColumn
        
        Private columnLight_Repair As Global.System.Data.DataColumn
        
        Private columnProcedure As Global.System.Data.DataColumn
        
        Private columnCal_Source As Global.System.Data.DataColumn
        
        Private columnSpecial_Price As Global.System.Data.DataColumn
        
        Private columnContract_No As Global.System.Data.DataColumn
        
        Private columnCals_Per_Contract As Global.System.Data.DataColumn
        
        Private columnSpare_1 As Global.System.Data.DataColumn
        
        Private columnSpare_2 As Global.System.Data.DataColumn
        
        Private columnSpare_3 As Global.System.Data.DataColumn
        
        Private columnSpare_4 As Global.System.Data.DataColumn
        
        Private columnSpare_5 As Global.System.Data.DataColumn
        
        Private columnSite As Global.System.Data.DataColumn
        
        Private columnDepartment As Global.System.Data.DataColumn
        
        Private columnDeptHead As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnPATCode As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnNoRecall As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Instruments"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Model_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModel_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property no_certsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno_certs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Stores_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStores_Code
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
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property contact_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontact_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_Acc_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Acc_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_Add1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Add1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_Add2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Add2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_AcquiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Acquired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_ScrappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Scrapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comment_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comment_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NTCert_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTCert_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NTCert_BAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNTCert_BA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAMAS_BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMAS_B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NAMAS_BAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAMAS_BA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Light_RepairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLight_Repair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProcedureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Source
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Special_PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial_Price
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Contract_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContract_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cals_Per_ContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCals_Per_Contract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spare_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpare_5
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
        Public ReadOnly Property DepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartment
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
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PATCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPATCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoRecallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoRecall
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentsRowChanging As InstrumentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentsRowChanged As InstrumentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentsRowDeleting As InstrumentsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event InstrumentsRowDeleted As InstrumentsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddInstrumentsRow(ByVal row As InstrumentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddInstrumentsRow( _
                    ByVal Inst_ID As String,  _
                    ByVal Manufacturer As String,  _
                    ByVal Model_no As String,  _
                    ByVal Serial_no As String,  _
                    ByVal Description As String,  _
                    ByVal no_certs As Short,  _
                    ByVal Stores_Code As String,  _
                    ByVal Location As String,  _
                    ByVal Status As String,  _
                    ByVal contact_Name As String,  _
                    ByVal Inst_Cost As String,  _
                    ByVal Cust_Acc_No As String,  _
                    ByVal Cust_Name As String,  _
                    ByVal Cust_Add1 As String,  _
                    ByVal Cust_Add2 As String,  _
                    ByVal Cust_Add3 As String,  _
                    ByVal Cust_Add4 As String,  _
                    ByVal Cust_Tel As String,  _
                    ByVal Cust_Fax As String,  _
                    ByVal Date_Acquired As String,  _
                    ByVal Date_Scrapped As String,  _
                    ByVal Comment_1 As String,  _
                    ByVal Comment_2 As String,  _
                    ByVal NTCert_B As String,  _
                    ByVal NTCert_BA As String,  _
                    ByVal NAMAS_B As String,  _
                    ByVal NAMAS_BA As String,  _
                    ByVal Light_Repair As String,  _
                    ByVal Procedure As String,  _
                    ByVal Cal_Source As String,  _
                    ByVal Special_Price As String,  _
                    ByVal Contract_No As String,  _
                    ByVal Cals_Per_Contract As String,  _
                    ByVal Spare_1 As String,  _
                    ByVal Spare_2 As String,  _
                    ByVal Spare_3 As String,  _
                    ByVal Spare_4 As String,  _
                    ByVal Spare_5 As String,  _
                    ByVal Site As String,  _
                    ByVal Department As String,  _
                    ByVal DeptHead As String,  _
                    ByVal email As String,  _
                    ByVal PATCode As String,  _
                    ByVal State As String,  _
                    ByVal NoRecall As Boolean) As InstrumentsRow
            Dim rowInstrumentsRow As InstrumentsRow = CType(Me.NewRow,InstrumentsRow)
            Dim columnValuesArray() As Object = New Object() {Inst_ID, Manufacturer, Model_no, Serial_no, Description, no_certs, Stores_Code, Location, Status, contact_Name, Inst_Cost, Cust_Acc_No, Cust_Name, Cust_Add1, Cust_Add2, Cust_Add3, Cust_Add4, Cust_Tel, Cust_Fax, Date_Acquired, Date_Scrapped, Comment_1, Comment_2, NTCert_B, NTCert_BA, NAMAS_B, NAMAS_BA, Light_Repair, Procedure, Cal_Source, Special_Price, Contract_No, Cals_Per_Contract, Spare_1, Spare_2, Spare_3, Spare_4, Spare_5, Site, Department, DeptHead, email, PATCode, State, NoRecall}
            rowInstrumentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInstrumentsRow)
            Return rowInstrumentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InstrumentsDataTable = CType(MyBase.Clone,InstrumentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InstrumentsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnInst_ID = MyBase.Columns("Inst_ID")
            Me.columnManufacturer = MyBase.Columns("Manufacturer")
            Me.columnModel_no = MyBase.Columns("Model_no")
            Me.columnSerial_no = MyBase.Columns("Serial_no")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnno_certs = MyBase.Columns("no_certs")
            Me.columnStores_Code = MyBase.Columns("Stores_Code")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columncontact_Name = MyBase.Columns("contact_Name")
            Me.columnInst_Cost = MyBase.Columns("Inst_Cost")
            Me.columnCust_Acc_No = MyBase.Columns("Cust_Acc_No")
            Me.columnCust_Name = MyBase.Columns("Cust_Name")
            Me.columnCust_Add1 = MyBase.Columns("Cust_Add1")
            Me.columnCust_Add2 = MyBase.Columns("Cust_Add2")
            Me.columnCust_Add3 = MyBase.Columns("Cust_Add3")
            Me.columnCust_Add4 = MyBase.Columns("Cust_Add4")
            Me.columnCust_Tel = MyBase.Columns("Cust_Tel")
            Me.columnCust_Fax = MyBase.Columns("Cust_Fax")
            Me.columnDate_Acquired = MyBase.Columns("Date_Acquired")
            Me.columnDate_Scrapped = MyBase.Columns("Date_Scrapped")
            Me.columnComment_1 = MyBase.Columns("Comment_1")
            Me.columnComment_2 = MyBase.Columns("Comment_2")
            Me.columnNTCert_B = MyBase.Columns("NTCert_B")
            Me.columnNTCert_BA = MyBase.Columns("NTCert_BA")
            Me.columnNAMAS_B = MyBase.Columns("NAMAS_B")
            Me.columnNAMAS_BA = MyBase.Columns("NAMAS_BA")
            Me.columnLight_Repair = MyBase.Columns("Light_Repair")
            Me.columnProcedure = MyBase.Columns("Procedure")
            Me.columnCal_Source = MyBase.Columns("Cal_Source")
            Me.columnSpecial_Price = MyBase.Columns("Special_Price")
            Me.columnContract_No = MyBase.Columns("Contract_No")
            Me.columnCals_Per_Contract = MyBase.Columns("Cals_Per_Contract")
            Me.columnSpare_1 = MyBase.Columns("Spare_1")
            Me.columnSpare_2 = MyBase.Columns("Spare_2")
            Me.columnSpare_3 = MyBase.Columns("Spare_3")
            Me.columnSpare_4 = MyBase.Columns("Spare_4")
            Me.columnSpare_5 = MyBase.Columns("Spare_5")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnDeptHead = MyBase.Columns("DeptHead")
            Me.columnemail = MyBase.Columns("email")
            Me.columnPATCode = MyBase.Columns("PATCode")
            Me.columnState = MyBase.Columns("State")
            Me.columnNoRecall = MyBase.Columns("NoRecall")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnInst_ID = New Global.System.Data.DataColumn("Inst_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_ID)
            Me.columnManufacturer = New Global.System.Data.DataColumn("Manufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManufacturer)
            Me.columnModel_no = New Global.System.Data.DataColumn("Model_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModel_no)
            Me.columnSerial_no = New Global.System.Data.DataColumn("Serial_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnno_certs = New Global.System.Data.DataColumn("no_certs", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnno_certs)
            Me.columnStores_Code = New Global.System.Data.DataColumn("Stores_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStores_Code)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columncontact_Name = New Global.System.Data.DataColumn("contact_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_Name)
            Me.columnInst_Cost = New Global.System.Data.DataColumn("Inst_Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Cost)
            Me.columnCust_Acc_No = New Global.System.Data.DataColumn("Cust_Acc_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Acc_No)
            Me.columnCust_Name = New Global.System.Data.DataColumn("Cust_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Name)
            Me.columnCust_Add1 = New Global.System.Data.DataColumn("Cust_Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Add1)
            Me.columnCust_Add2 = New Global.System.Data.DataColumn("Cust_Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Add2)
            Me.columnCust_Add3 = New Global.System.Data.DataColumn("Cust_Add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Add3)
            Me.columnCust_Add4 = New Global.System.Data.DataColumn("Cust_Add4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Add4)
            Me.columnCust_Tel = New Global.System.Data.DataColumn("Cust_Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Tel)
            Me.columnCust_Fax = New Global.System.Data.DataColumn("Cust_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Fax)
            Me.columnDate_Acquired = New Global.System.Data.DataColumn("Date_Acquired", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Acquired)
            Me.columnDate_Scrapped = New Global.System.Data.DataColumn("Date_Scrapped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Scrapped)
            Me.columnComment_1 = New Global.System.Data.DataColumn("Comment_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_1)
            Me.columnComment_2 = New Global.System.Data.DataColumn("Comment_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_2)
            Me.columnNTCert_B = New Global.System.Data.DataColumn("NTCert_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTCert_B)
            Me.columnNTCert_BA = New Global.System.Data.DataColumn("NTCert_BA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNTCert_BA)
            Me.columnNAMAS_B = New Global.System.Data.DataColumn("NAMAS_B", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAMAS_B)
            Me.columnNAMAS_BA = New Global.System.Data.DataColumn("NAMAS_BA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAMAS_BA)
            Me.columnLight_Repair = New Global.System.Data.DataColumn("Light_Repair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLight_Repair)
            Me.columnProcedure = New Global.System.Data.DataColumn("Procedure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedure)
            Me.columnCal_Source = New Global.System.Data.DataColumn("Cal_Source", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Source)
            Me.columnSpecial_Price = New Global.System.Data.DataColumn("Special_Price", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial_Price)
            Me.columnContract_No = New Global.System.Data.DataColumn("Contract_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContract_No)
            Me.columnCals_Per_Contract = New Global.System.Data.DataColumn("Cals_Per_Contract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCals_Per_Contract)
            Me.columnSpare_1 = New Global.System.Data.DataColumn("Spare_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_1)
            Me.columnSpare_2 = New Global.System.Data.DataColumn("Spare_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_2)
            Me.columnSpare_3 = New Global.System.Data.DataColumn("Spare_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_3)
            Me.columnSpare_4 = New Global.System.Data.DataColumn("Spare_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_4)
            Me.columnSpare_5 = New Global.System.Data.DataColumn("Spare_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_5)
            Me.columnSite = New Global.System.Data.DataColumn("Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnDeptHead = New Global.System.Data.DataColumn("DeptHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptHead)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnPATCode = New Global.System.Data.DataColumn("PATCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPATCode)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnNoRecall = New Global.System.Data.DataColumn("NoRecall", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoRecall)
            Me.columnInst_ID.MaxLength = 20
            Me.columnManufacturer.MaxLength = 20
            Me.columnModel_no.MaxLength = 20
            Me.columnSerial_no.MaxLength = 20
            Me.columnDescription.MaxLength = 40
            Me.columnStores_Code.MaxLength = 10
            Me.columnLocation.MaxLength = 40
            Me.columnStatus.MaxLength = 1
            Me.columncontact_Name.MaxLength = 40
            Me.columnInst_Cost.MaxLength = 10
            Me.columnCust_Acc_No.MaxLength = 40
            Me.columnCust_Name.MaxLength = 80
            Me.columnCust_Add1.MaxLength = 80
            Me.columnCust_Add2.MaxLength = 80
            Me.columnCust_Add3.MaxLength = 80
            Me.columnCust_Add4.MaxLength = 80
            Me.columnCust_Tel.MaxLength = 15
            Me.columnCust_Fax.MaxLength = 15
            Me.columnDate_Acquired.MaxLength = 10
            Me.columnDate_Scrapped.MaxLength = 10
            Me.columnComment_1.MaxLength = 80
            Me.columnComment_2.MaxLength = 80
            Me.columnNTCert_B.MaxLength = 10
            Me.columnNTCert_BA.MaxLength = 10
            Me.columnNAMAS_B.MaxLength = 10
            Me.columnNAMAS_BA.MaxLength = 10
            Me.columnLight_Repair.MaxLength = 10
            Me.columnProcedure.MaxLength = 20
            Me.columnCal_Source.MaxLength = 40
            Me.columnSpecial_Price.MaxLength = 10
            Me.columnContract_No.MaxLength = 20
            Me.columnCals_Per_Contract.MaxLength = 10
            Me.columnSpare_1.MaxLength = 80
            Me.columnSpare_2.MaxLength = 80
            Me.columnSpare_3.MaxLength = 80
            Me.columnSpare_4.MaxLength = 80
            Me.columnSpare_5.MaxLength = 80
            Me.columnSite.MaxLength = 40
            Me.columnDepartment.MaxLength = 40
            Me.columnDeptHead.MaxLength = 40
            Me.columnemail.MaxLength = 40
            Me.columnPATCode.MaxLength = 40
            Me.columnState.MaxLength = 2
            Me.columnNoRecall.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewInstrumentsRow() As InstrumentsRow
            Return CType(Me.NewRow,InstrumentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InstrumentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InstrumentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InstrumentsRowChanged(Me, New InstrumentsRowChangeEvent(CType(e.Row,InstrumentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InstrumentsRowChanging(Me, New InstrumentsRowChangeEvent(CType(e.Row,InstrumentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InstrumentsRowDeleted(Me, New InstrumentsRowChangeEvent(CType(e.Row,InstrumentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InstrumentsRowDeleting(Me, New InstrumentsRowChangeEvent(CType(e.Row,InstrumentsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveInstrumentsRow(ByVal row As InstrumentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dataset = New Dataset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InstrumentsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
