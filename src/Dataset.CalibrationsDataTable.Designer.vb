Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalibrationsRow)
        
        Private columnCal_Ref As Global.System.Data.DataColumn
        
        Private columnInst_ID As Global.System.Data.DataColumn
        
        Private columnCert_No As Global.System.Data.DataColumn
        
        Private columnCust_Ref As Global.System.Data.DataColumn
        
        Private columnCal_Date As Global.System.Data.DataColumn
        
        Private columnRec_Date As Global.System.Data.DataColumn
        
        Private columnProc_no As Global.System.Data.DataColumn
        
        Private columnCal_By As Global.System.Data.DataColumn
        
        Private columnVersion As Global.System.Data.DataColumn
        
        Private columnTemp As Global.System.Data.DataColumn
        
        Private columnHumidity As Global.System.Data.DataColumn
        
        Private columnMVolt As Global.System.Data.DataColumn
        
        Private columnMFreq As Global.System.Data.DataColumn
        
        Private columnCal_Int As Global.System.Data.DataColumn
        
        Private columnCert_Complete As Global.System.Data.DataColumn
        
        Private columnQuality As Global.System.Data.DataColumn
        
        Private columnComment_1 As Global.System.Data.DataColumn
        
        Private columnComment_2 As Global.System.Data.DataColumn
        
        Private columnComment_3 As Global.System.Data.DataColumn
        
        Private columnComment_4 As Global.System.Data.DataColumn
        
        Private columnComment_5 As Global.System.Data.DataColumn
        
        Private columnUncert1 As Global.System.Data.DataColumn
        
        Private columnUncert2 As Global.System.Data.DataColumn
        
        Private columnUncert3 As Global.System.Data.DataColumn
        
        Private columnUncert4 As Global.System.Data.DataColumn
        
        Private columnUncert5 As Global.System.Data.DataColumn
        
        Private columnUncert6 As Global.System.Data.DataColumn
        
        Private columnUncert7 As Global.System.Data.DataColumn
        
        Private columnUncert8 As Global.System.Data.DataColumn
        
        Private columnUncert9 As Global.System.Data.DataColumn
        
        Private columnUncert10 As Global.System.Data.DataColumn
        
        Private columnRepair_Cat As Global.System.Data.DataColumn
        
        Private columnJob_no As Global.System.Data.DataColumn
        
        Private columnOrder_No As Global.System.Data.DataColumn
        
        Private columnInvoice_No As Global.System.Data.DataColumn
        
        Private columnCust_Acc_No As Global.System.Data.DataColumn
        
        Private columnService_Required As Global.System.Data.DataColumn
        
        Private columnCalibration_Required As Global.System.Data.DataColumn
        
        Private columnMax_Cost As Global.System.Data.DataColumn
        
        Private columnTest_Time As Global.System.Data.DataColumn
        
        Private columnRepair_Time As Global.System.Data.DataColumn
        
        Private columnJob_Comment_1 As Global.System.Data.DataColumn
        
        Private columnJob_Comment_2 As Global.System.Data.DataColumn
        
        Private columnCust_Comment1 As Global.System.Data.DataColumn
        
        Private columnCust_Comment2 As Global.System.Data.DataColumn
        
        Private columnDamaged As Global.System.Data.DataColumn
        
        Private columnRepair_cost As Global.System.Data.DataColumn
        
        Private columnCal_Cost As Global.System.Data.DataColumn
        
        Private columnParts_Cost As Global.System.Data.DataColumn
        
        Private columnQuote_Status As Global.System.Data.DataColumn
        
        Private columnReturned_With As Global.System.Data.DataColumn
        
        Private columnUnder_Warranty As Global.System.Data.DataColumn
        
        Private columnDate_Dispatched As Global.System.Data.DataColumn
        
        Private columnCarrier As Global.System.Data.DataColumn
        
        Private columnTol_Title As Global.System.Data.DataColumn
        
        Private columnSubConName As Global.System.Data.DataColumn
        
        Private columnSubConOrderNo As Global.System.Data.DataColumn
        
        Private columnDespToSubCon As Global.System.Data.DataColumn
        
        Private columnRecFromSubCon As Global.System.Data.DataColumn
        
        Private columnActualCustName As Global.System.Data.DataColumn
        
        Private columnTest_Val_Title As Global.System.Data.DataColumn
        
        Private columnReading_Title As Global.System.Data.DataColumn
        
        Private columnResult_Opt As Global.System.Data.DataColumn
        
        Private columnPrint_Uncerts As Global.System.Data.DataColumn
        
        Private columnCert_Title As Global.System.Data.DataColumn
        
        Private columnLab_Number As Global.System.Data.DataColumn
        
        Private columnLab_Add_1 As Global.System.Data.DataColumn
        
        Private columnLab_Add_2 As Global.System.Data.DataColumn
        
        Private columnLab_Add_3 As Global.System.Data.DataColumn
        
        Private columnLab_Add_4 As Global.System.Data.DataColumn
        
        Private columnLab_Add_5 As Global.System.Data.DataColumn
        
        Private columnSignatory_1 As Global.System.Data.DataColumn
        
        Private columnSignatory_2 As Global.System.Data.DataColumn
        
        Private columnSignatory_3 As Global.System.Data.DataColumn
        
        Private columnSignatory_4 As Global.System.Data.DataColumn
        
        Private columnSignatory_5 As Global.System.Data.DataColumn
        
        Private columnSys_No As Global.System.Data.DataColumn
        
        Private columnMarg_Pass As Global.System.Data.DataColumn
        
        Private columnInst_Desc_1 As Global.System.Data.DataColumn
        
        Private columnSerial_1 As Global.System.Data.DataColumn
        
        Private columnCert_No_1 As Global.System.Data.DataColumn
        
        Private columnCal_Date_1 As Global.System.Data.DataColumn
        
        Private columnCal_Period_1 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_2 As Global.System.Data.DataColumn
        
        Private columnSerial_2 As Global.System.Data.DataColumn
        
        Private columnCert_No_2 As Global.System.Data.DataColumn
        
        Private columnCal_Date_2 As Global.System.Data.DataColumn
        
        Private columnCal_Period_2 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_3 As Global.System.Data.DataColumn
        
        Private columnSerial_3 As Global.System.Data.DataColumn
        
        Private columnCert_No_3 As Global.System.Data.DataColumn
        
        Private columnCal_Date_3 As Global.System.Data.DataColumn
        
        Private columnCal_Period_3 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_4 As Global.System.Data.DataColumn
        
        Private columnSerial_4 As Global.System.Data.DataColumn
        
        Private columnCert_No_4 As Global.System.Data.DataColumn
        
        Private columnCal_Date_4 As Global.System.Data.DataColumn
        
        Private columnCal_Period_4 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_5 As Global.System.Data.DataColumn
        
        Private columnSerial_5 As Global.System.Data.DataColumn
        
        Private columnCert_No_5 As Global.System.Data.DataColumn
        
        Private columnCal_Date_5 As Global.System.Data.DataColumn
        
        Private columnCal_Period_5 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_6 As Global.System.Data.DataColumn
        
        Private columnSerial_6 As Global.System.Data.DataColumn
        
        Private columnCert_No_6 As Global.System.Data.DataColumn
        
        Private columnCal_Date_6 As Global.System.Data.DataColumn
        
        Private columnCal_Period_6 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_7 As Global.System.Data.DataColumn
        
        Private columnSerial_7 As Global.System.Data.DataColumn
        
        Private columnCert_No_7 As Global.System.Data.DataColumn
        
        Private columnCal_Date_7 As Global.System.Data.DataColumn
        
        Private columnCal_Period_7 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_8 As Global.System.Data.DataColumn
        
        Private columnSerial_8 As Global.System.Data.DataColumn
        
        Private columnCert_No_8 As Global.System.Data.DataColumn
        
        Private columnCal_Date_8 As Global.System.Data.DataColumn
        
        Private columnCal_Period_8 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_9 As Global.System.Data.DataColumn
        
        Private columnSerial_9 As Global.System.Data.DataColumn
        
        Private columnCert_No_9 As Global.System.Data.DataColumn
        
        Private columnCal_Date_9 As Global.System.Data.DataColumn
        
        Private columnCal_Period_9 As Global.System.Data.DataColumn
        
        Private columnInst_Desc_10 As Global.System.Data.DataColumn
        
        Private columnSerial_10 As Global.System.Data.DataColumn
        
        Private columnCert_No_10 As Global.System.Data.DataColumn
        
        Private columnCal_Date_10 As Global.System.Data.DataColumn
        
        Private columnCal_Period_10 As Global.System.Data.DataColumn
        
        Private columnNAMAS As Global.System.Data.DataColumn
        
        Private columnCJ_Temp As Global.System.Data.DataColumn
        
        Private columnSpare_1 As Global.System.Data.DataColumn
        
        Private columnSpare_2 As Global.System.Data.DataColumn
        
        Private columnSpare_3 As Global.System.Data.DataColumn
        
        Private columnParts_Used As Global.System.Data.DataColumn
        
        Private columnCal_Duration As Global.System.Data.DataColumn
        
        Private columnEngineer As Global.System.Data.DataColumn
        
        Private columnPartCode_1 As Global.System.Data.DataColumn
        
        Private columnPartCode_2 As Global.System.Data.DataColumn
        
        Private columnPartCode_3 As Global.System.Data.DataColumn
        
        Private columnPartCode_4 As Global.System.Data.DataColumn
        
        Private columnPartCode_5 As Global.System.Data.DataColumn
        
        Private columnPartCode_6 As Global.System.Data.DataColumn
        
        Private columnPartCode_7 As Global.System.Data.DataColumn
        
        Private columnPartCode_8 As Global.System.Data.DataColumn
        
        Private columnPartCode_9 As Global.System.Data.DataColumn
        
        Private columnPartCode_10 As Global.System.Data.DataColumn
        
        Private columnPartCode_11 As Global.System.Data.DataColumn
        
        Private columnPartCode_12 As Global.System.Data.DataColumn
        
        Private columnPartCode_13 As Global.System.Data.DataColumn
        
        Private columnPartCode_14 As Global.System.Data.DataColumn
        
        Private columnPartCode_15 As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnFast_Turnaround As Global.System.Data.DataColumn
        
        Private columnTimestamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Calibrations"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_RefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_RefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Rec_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRec_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Proc_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProc_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_ByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_By
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HumidityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHumidity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MVoltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVolt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MFreqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMFreq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_IntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Int
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_CompleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Complete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QualityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuality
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
        Public ReadOnly Property Comment_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comment_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Comment_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Uncert10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUncert10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Repair_CatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepair_Cat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Order_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrder_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Invoice_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoice_No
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
        Public ReadOnly Property Service_RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnService_Required
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Calibration_RequiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalibration_Required
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Max_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMax_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Repair_TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepair_Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_Comment_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Comment_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Job_Comment_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Comment_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_Comment1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Comment1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cust_Comment2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCust_Comment2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DamagedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamaged
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Repair_costColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepair_cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Parts_CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParts_Cost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Quote_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuote_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Returned_WithColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturned_With
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Under_WarrantyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnder_Warranty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Date_DispatchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Dispatched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CarrierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tol_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTol_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubConNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubConName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubConOrderNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubConOrderNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DespToSubConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDespToSubCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RecFromSubConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecFromSubCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ActualCustNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualCustName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Test_Val_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTest_Val_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Reading_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReading_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Result_OptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResult_Opt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Print_UncertsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrint_Uncerts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_Add_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_Add_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_Add_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_Add_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_Add_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_Add_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_Add_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_Add_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lab_Add_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLab_Add_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Signatory_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatory_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Signatory_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatory_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Signatory_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatory_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Signatory_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatory_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Signatory_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignatory_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sys_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSys_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Marg_PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarg_Pass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Inst_Desc_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnInst_Desc_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Serial_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerial_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_No_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_No_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Date_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Date_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_Period_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Period_10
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
        Public ReadOnly Property CJ_TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCJ_Temp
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
        Public ReadOnly Property Parts_UsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParts_Used
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cal_DurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCal_Duration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EngineerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngineer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PartCode_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartCode_15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fast_TurnaroundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFast_Turnaround
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimestampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimestamp
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationsRowChanging As CalibrationsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationsRowChanged As CalibrationsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationsRowDeleting As CalibrationsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CalibrationsRowDeleted As CalibrationsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCalibrationsRow(ByVal row As CalibrationsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCalibrationsRow( _
                    ByVal Cal_Ref As Short,  _
                    ByVal Inst_ID As String,  _
                    ByVal Cert_No As String,  _
                    ByVal Cust_Ref As String,  _
                    ByVal Cal_Date As String,  _
                    ByVal Rec_Date As String,  _
                    ByVal Proc_no As String,  _
                    ByVal Cal_By As String,  _
                    ByVal Version As String,  _
                    ByVal Temp As String,  _
                    ByVal Humidity As String,  _
                    ByVal MVolt As String,  _
                    ByVal MFreq As String,  _
                    ByVal Cal_Int As Short,  _
                    ByVal Cert_Complete As Boolean,  _
                    ByVal Quality As Short,  _
                    ByVal Comment_1 As String,  _
                    ByVal Comment_2 As String,  _
                    ByVal Comment_3 As String,  _
                    ByVal Comment_4 As String,  _
                    ByVal Comment_5 As String,  _
                    ByVal Uncert1 As String,  _
                    ByVal Uncert2 As String,  _
                    ByVal Uncert3 As String,  _
                    ByVal Uncert4 As String,  _
                    ByVal Uncert5 As String,  _
                    ByVal Uncert6 As String,  _
                    ByVal Uncert7 As String,  _
                    ByVal Uncert8 As String,  _
                    ByVal Uncert9 As String,  _
                    ByVal Uncert10 As String,  _
                    ByVal Repair_Cat As String,  _
                    ByVal Job_no As String,  _
                    ByVal Order_No As String,  _
                    ByVal Invoice_No As String,  _
                    ByVal Cust_Acc_No As String,  _
                    ByVal Service_Required As String,  _
                    ByVal Calibration_Required As String,  _
                    ByVal Max_Cost As String,  _
                    ByVal Test_Time As String,  _
                    ByVal Repair_Time As String,  _
                    ByVal Job_Comment_1 As String,  _
                    ByVal Job_Comment_2 As String,  _
                    ByVal Cust_Comment1 As String,  _
                    ByVal Cust_Comment2 As String,  _
                    ByVal Damaged As String,  _
                    ByVal Repair_cost As String,  _
                    ByVal Cal_Cost As String,  _
                    ByVal Parts_Cost As String,  _
                    ByVal Quote_Status As String,  _
                    ByVal Returned_With As String,  _
                    ByVal Under_Warranty As String,  _
                    ByVal Date_Dispatched As String,  _
                    ByVal Carrier As String,  _
                    ByVal Tol_Title As String,  _
                    ByVal SubConName As String,  _
                    ByVal SubConOrderNo As String,  _
                    ByVal DespToSubCon As String,  _
                    ByVal RecFromSubCon As String,  _
                    ByVal ActualCustName As String,  _
                    ByVal Test_Val_Title As String,  _
                    ByVal Reading_Title As String,  _
                    ByVal Result_Opt As String,  _
                    ByVal Print_Uncerts As String,  _
                    ByVal Cert_Title As String,  _
                    ByVal Lab_Number As String,  _
                    ByVal Lab_Add_1 As String,  _
                    ByVal Lab_Add_2 As String,  _
                    ByVal Lab_Add_3 As String,  _
                    ByVal Lab_Add_4 As String,  _
                    ByVal Lab_Add_5 As String,  _
                    ByVal Signatory_1 As String,  _
                    ByVal Signatory_2 As String,  _
                    ByVal Signatory_3 As String,  _
                    ByVal Signatory_4 As String,  _
                    ByVal Signatory_5 As String,  _
                    ByVal Sys_No As String,  _
                    ByVal Marg_Pass As Short,  _
                    ByVal Inst_Desc_1 As String,  _
                    ByVal Serial_1 As String,  _
                    ByVal Cert_No_1 As String,  _
                    ByVal Cal_Date_1 As String,  _
                    ByVal Cal_Period_1 As String,  _
                    ByVal Inst_Desc_2 As String,  _
                    ByVal Serial_2 As String,  _
                    ByVal Cert_No_2 As String,  _
                    ByVal Cal_Date_2 As String,  _
                    ByVal Cal_Period_2 As String,  _
                    ByVal Inst_Desc_3 As String,  _
                    ByVal Serial_3 As String,  _
                    ByVal Cert_No_3 As String,  _
                    ByVal Cal_Date_3 As String,  _
                    ByVal Cal_Period_3 As String,  _
                    ByVal Inst_Desc_4 As String,  _
                    ByVal Serial_4 As String,  _
                    ByVal Cert_No_4 As String,  _
                    ByVal Cal_Date_4 As String,  _
                    ByVal Cal_Period_4 As String,  _
                    ByVal Inst_Desc_5 As String,  _
                    ByVal Serial_5 As String,  _
                    ByVal Cert_No_5 As String,  _
                    ByVal Cal_Date_5 As String,  _
                    ByVal Cal_Period_5 As String,  _
                    ByVal Inst_Desc_6 As String,  _
                    ByVal Serial_6 As String,  _
                    ByVal Cert_No_6 As String,  _
                    ByVal Cal_Date_6 As String,  _
                    ByVal Cal_Period_6 As String,  _
                    ByVal Inst_Desc_7 As String,  _
                    ByVal Serial_7 As String,  _
                    ByVal Cert_No_7 As String,  _
                    ByVal Cal_Date_7 As String,  _
                    ByVal Cal_Period_7 As String,  _
                    ByVal Inst_Desc_8 As String,  _
                    ByVal Serial_8 As String,  _
                    ByVal Cert_No_8 As String,  _
                    ByVal Cal_Date_8 As String,  _
                    ByVal Cal_Period_8 As String,  _
                    ByVal Inst_Desc_9 As String,  _
                    ByVal Serial_9 As String,  _
                    ByVal Cert_No_9 As String,  _
                    ByVal Cal_Date_9 As String,  _
                    ByVal Cal_Period_9 As String,  _
                    ByVal Inst_Desc_10 As String,  _
                    ByVal Serial_10 As String,  _
                    ByVal Cert_No_10 As String,  _
                    ByVal Cal_Date_10 As String,  _
                    ByVal Cal_Period_10 As String,  _
                    ByVal NAMAS As String,  _
                    ByVal CJ_Temp As String,  _
                    ByVal Spare_1 As String,  _
                    ByVal Spare_2 As String,  _
                    ByVal Spare_3 As String,  _
                    ByVal Parts_Used As String,  _
                    ByVal Cal_Duration As Short,  _
                    ByVal Engineer As String,  _
                    ByVal PartCode_1 As String,  _
                    ByVal PartCode_2 As String,  _
                    ByVal PartCode_3 As String,  _
                    ByVal PartCode_4 As String,  _
                    ByVal PartCode_5 As String,  _
                    ByVal PartCode_6 As String,  _
                    ByVal PartCode_7 As String,  _
                    ByVal PartCode_8 As String,  _
                    ByVal PartCode_9 As String,  _
                    ByVal PartCode_10 As String,  _
                    ByVal PartCode_11 As String,  _
                    ByVal PartCode_12 As String,  _
                    ByVal PartCode_13 As String,  _
                    ByVal PartCode_14 As String,  _
                    ByVal PartCode_15 As String,  _
                    ByVal Category As String,  _
                    ByVal Fast_Turnaround As String,  _
                    ByVal Timestamp As Date) As CalibrationsRow
            Dim rowCalibrationsRow As CalibrationsRow = CType(Me.NewRow,CalibrationsRow)
            Dim columnValuesArray() As Object = New Object() {Cal_Ref, Inst_ID, Cert_No, Cust_Ref, Cal_Date, Rec_Date, Proc_no, Cal_By, Version, Temp, Humidity, MVolt, MFreq, Cal_Int, Cert_Complete, Quality, Comment_1, Comment_2, Comment_3, Comment_4, Comment_5, Uncert1, Uncert2, Uncert3, Uncert4, Uncert5, Uncert6, Uncert7, Uncert8, Uncert9, Uncert10, Repair_Cat, Job_no, Order_No, Invoice_No, Cust_Acc_No, Service_Required, Calibration_Required, Max_Cost, Test_Time, Repair_Time, Job_Comment_1, Job_Comment_2, Cust_Comment1, Cust_Comment2, Damaged, Repair_cost, Cal_Cost, Parts_Cost, Quote_Status, Returned_With, Under_Warranty, Date_Dispatched, Carrier, Tol_Title, SubConName, SubConOrderNo, DespToSubCon, RecFromSubCon, ActualCustName, Test_Val_Title, Reading_Title, Result_Opt, Print_Uncerts, Cert_Title, Lab_Number, Lab_Add_1, Lab_Add_2, Lab_Add_3, Lab_Add_4, Lab_Add_5, Signatory_1, Signatory_2, Signatory_3, Signatory_4, Signatory_5, Sys_No, Marg_Pass, Inst_Desc_1, Serial_1, Cert_No_1, Cal_Date_1, Cal_Period_1, Inst_Desc_2, Serial_2, Cert_No_2, Cal_Date_2, Cal_Period_2, Inst_Desc_3, Serial_3, Cert_No_3, Cal_Date_3, Cal_Period_3, Inst_Desc_4, Serial_4, Cert_No_4, Cal_Date_4, Cal_Period_4, Inst_Desc_5, Serial_5, Cert_No_5, Cal_Date_5, Cal_Period_5, Inst_Desc_6, Serial_6, Cert_No_6, Cal_Date_6, Cal_Period_6, Inst_Desc_7, Serial_7, Cert_No_7, Cal_Date_7, Cal_Period_7, Inst_Desc_8, Serial_8, Cert_No_8, Cal_Date_8, Cal_Period_8, Inst_Desc_9, Serial_9, Cert_No_9, Cal_Date_9, Cal_Period_9, Inst_Desc_10, Serial_10, Cert_No_10, Cal_Date_10, Cal_Period_10, NAMAS, CJ_Temp, Spare_1, Spare_2, Spare_3, Parts_Used, Cal_Duration, Engineer, PartCode_1, PartCode_2, PartCode_3, PartCode_4, PartCode_5, PartCode_6, PartCode_7, PartCode_8, PartCode_9, PartCode_10, PartCode_11, PartCode_12, PartCode_13, PartCode_14, PartCode_15, Category, Fast_Turnaround, Timestamp}
            rowCalibrationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCalibrationsRow)
            Return rowCalibrationsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalibrationsDataTable = CType(MyBase.Clone,CalibrationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalibrationsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCal_Ref = MyBase.Columns("Cal_Ref")
            Me.columnInst_ID = MyBase.Columns("Inst_ID")
            Me.columnCert_No = MyBase.Columns("Cert_No")
            Me.columnCust_Ref = MyBase.Columns("Cust_Ref")
            Me.columnCal_Date = MyBase.Columns("Cal_Date")
            Me.columnRec_Date = MyBase.Columns("Rec_Date")
            Me.columnProc_no = MyBase.Columns("Proc_no")
            Me.columnCal_By = MyBase.Columns("Cal_By")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnHumidity = MyBase.Columns("Humidity")
            Me.columnMVolt = MyBase.Columns("MVolt")
            Me.columnMFreq = MyBase.Columns("MFreq")
            Me.columnCal_Int = MyBase.Columns("Cal_Int")
            Me.columnCert_Complete = MyBase.Columns("Cert_Complete")
            Me.columnQuality = MyBase.Columns("Quality")
            Me.columnComment_1 = MyBase.Columns("Comment_1")
            Me.columnComment_2 = MyBase.Columns("Comment_2")
            Me.columnComment_3 = MyBase.Columns("Comment_3")
            Me.columnComment_4 = MyBase.Columns("Comment_4")
            Me.columnComment_5 = MyBase.Columns("Comment_5")
            Me.columnUncert1 = MyBase.Columns("Uncert1")
            Me.columnUncert2 = MyBase.Columns("Uncert2")
            Me.columnUncert3 = MyBase.Columns("Uncert3")
            Me.columnUncert4 = MyBase.Columns("Uncert4")
            Me.columnUncert5 = MyBase.Columns("Uncert5")
            Me.columnUncert6 = MyBase.Columns("Uncert6")
            Me.columnUncert7 = MyBase.Columns("Uncert7")
            Me.columnUncert8 = MyBase.Columns("Uncert8")
            Me.columnUncert9 = MyBase.Columns("Uncert9")
            Me.columnUncert10 = MyBase.Columns("Uncert10")
            Me.columnRepair_Cat = MyBase.Columns("Repair_Cat")
            Me.columnJob_no = MyBase.Columns("Job_no")
            Me.columnOrder_No = MyBase.Columns("Order_No")
            Me.columnInvoice_No = MyBase.Columns("Invoice_No")
            Me.columnCust_Acc_No = MyBase.Columns("Cust_Acc_No")
            Me.columnService_Required = MyBase.Columns("Service_Required")
            Me.columnCalibration_Required = MyBase.Columns("Calibration_Required")
            Me.columnMax_Cost = MyBase.Columns("Max_Cost")
            Me.columnTest_Time = MyBase.Columns("Test_Time")
            Me.columnRepair_Time = MyBase.Columns("Repair_Time")
            Me.columnJob_Comment_1 = MyBase.Columns("Job_Comment_1")
            Me.columnJob_Comment_2 = MyBase.Columns("Job_Comment_2")
            Me.columnCust_Comment1 = MyBase.Columns("Cust_Comment1")
            Me.columnCust_Comment2 = MyBase.Columns("Cust_Comment2")
            Me.columnDamaged = MyBase.Columns("Damaged")
            Me.columnRepair_cost = MyBase.Columns("Repair_cost")
            Me.columnCal_Cost = MyBase.Columns("Cal_Cost")
            Me.columnParts_Cost = MyBase.Columns("Parts_Cost")
            Me.columnQuote_Status = MyBase.Columns("Quote_Status")
            Me.columnReturned_With = MyBase.Columns("Returned_With")
            Me.columnUnder_Warranty = MyBase.Columns("Under_Warranty")
            Me.columnDate_Dispatched = MyBase.Columns("Date_Dispatched")
            Me.columnCarrier = MyBase.Columns("Carrier")
            Me.columnTol_Title = MyBase.Columns("Tol_Title")
            Me.columnSubConName = MyBase.Columns("SubConName")
            Me.columnSubConOrderNo = MyBase.Columns("SubConOrderNo")
            Me.columnDespToSubCon = MyBase.Columns("DespToSubCon")
            Me.columnRecFromSubCon = MyBase.Columns("RecFromSubCon")
            Me.columnActualCustName = MyBase.Columns("ActualCustName")
            Me.columnTest_Val_Title = MyBase.Columns("Test_Val_Title")
            Me.columnReading_Title = MyBase.Columns("Reading_Title")
            Me.columnResult_Opt = MyBase.Columns("Result_Opt")
            Me.columnPrint_Uncerts = MyBase.Columns("Print_Uncerts")
            Me.columnCert_Title = MyBase.Columns("Cert_Title")
            Me.columnLab_Number = MyBase.Columns("Lab_Number")
            Me.columnLab_Add_1 = MyBase.Columns("Lab_Add_1")
            Me.columnLab_Add_2 = MyBase.Columns("Lab_Add_2")
            Me.columnLab_Add_3 = MyBase.Columns("Lab_Add_3")
            Me.columnLab_Add_4 = MyBase.Columns("Lab_Add_4")
            Me.columnLab_Add_5 = MyBase.Columns("Lab_Add_5")
            Me.columnSignatory_1 = MyBase.Columns("Signatory_1")
            Me.columnSignatory_2 = MyBase.Columns("Signatory_2")
            Me.columnSignatory_3 = MyBase.Columns("Signatory_3")
            Me.columnSignatory_4 = MyBase.Columns("Signatory_4")
            Me.columnSignatory_5 = MyBase.Columns("Signatory_5")
            Me.columnSys_No = MyBase.Columns("Sys_No")
            Me.columnMarg_Pass = MyBase.Columns("Marg_Pass")
            Me.columnInst_Desc_1 = MyBase.Columns("Inst_Desc_1")
            Me.columnSerial_1 = MyBase.Columns("Serial_1")
            Me.columnCert_No_1 = MyBase.Columns("Cert_No_1")
            Me.columnCal_Date_1 = MyBase.Columns("Cal_Date_1")
            Me.columnCal_Period_1 = MyBase.Columns("Cal_Period_1")
            Me.columnInst_Desc_2 = MyBase.Columns("Inst_Desc_2")
            Me.columnSerial_2 = MyBase.Columns("Serial_2")
            Me.columnCert_No_2 = MyBase.Columns("Cert_No_2")
            Me.columnCal_Date_2 = MyBase.Columns("Cal_Date_2")
            Me.columnCal_Period_2 = MyBase.Columns("Cal_Period_2")
            Me.columnInst_Desc_3 = MyBase.Columns("Inst_Desc_3")
            Me.columnSerial_3 = MyBase.Columns("Serial_3")
            Me.columnCert_No_3 = MyBase.Columns("Cert_No_3")
            Me.columnCal_Date_3 = MyBase.Columns("Cal_Date_3")
            Me.columnCal_Period_3 = MyBase.Columns("Cal_Period_3")
            Me.columnInst_Desc_4 = MyBase.Columns("Inst_Desc_4")
            Me.columnSerial_4 = MyBase.Columns("Serial_4")
            Me.columnCert_No_4 = MyBase.Columns("Cert_No_4")
            Me.columnCal_Date_4 = MyBase.Columns("Cal_Date_4")
            Me.columnCal_Period_4 = MyBase.Columns("Cal_Period_4")
            Me.columnInst_Desc_5 = MyBase.Columns("Inst_Desc_5")
            Me.columnSerial_5 = MyBase.Columns("Serial_5")
            Me.columnCert_No_5 = MyBase.Columns("Cert_No_5")
            Me.columnCal_Date_5 = MyBase.Columns("Cal_Date_5")
            Me.columnCal_Period_5 = MyBase.Columns("Cal_Period_5")
            Me.columnInst_Desc_6 = MyBase.Columns("Inst_Desc_6")
            Me.columnSerial_6 = MyBase.Columns("Serial_6")
            Me.columnCert_No_6 = MyBase.Columns("Cert_No_6")
            Me.columnCal_Date_6 = MyBase.Columns("Cal_Date_6")
            Me.columnCal_Period_6 = MyBase.Columns("Cal_Period_6")
            Me.columnInst_Desc_7 = MyBase.Columns("Inst_Desc_7")
            Me.columnSerial_7 = MyBase.Columns("Serial_7")
            Me.columnCert_No_7 = MyBase.Columns("Cert_No_7")
            Me.columnCal_Date_7 = MyBase.Columns("Cal_Date_7")
            Me.columnCal_Period_7 = MyBase.Columns("Cal_Period_7")
            Me.columnInst_Desc_8 = MyBase.Columns("Inst_Desc_8")
            Me.columnSerial_8 = MyBase.Columns("Serial_8")
            Me.columnCert_No_8 = MyBase.Columns("Cert_No_8")
            Me.columnCal_Date_8 = MyBase.Columns("Cal_Date_8")
            Me.columnCal_Period_8 = MyBase.Columns("Cal_Period_8")
            Me.columnInst_Desc_9 = MyBase.Columns("Inst_Desc_9")
            Me.columnSerial_9 = MyBase.Columns("Serial_9")
            Me.columnCert_No_9 = MyBase.Columns("Cert_No_9")
            Me.columnCal_Date_9 = MyBase.Columns("Cal_Date_9")
            Me.columnCal_Period_9 = MyBase.Columns("Cal_Period_9")
            Me.columnInst_Desc_10 = MyBase.Columns("Inst_Desc_10")
            Me.columnSerial_10 = MyBase.Columns("Serial_10")
            Me.columnCert_No_10 = MyBase.Columns("Cert_No_10")
            Me.columnCal_Date_10 = MyBase.Columns("Cal_Date_10")
            Me.columnCal_Period_10 = MyBase.Columns("Cal_Period_10")
            Me.columnNAMAS = MyBase.Columns("NAMAS")
            Me.columnCJ_Temp = MyBase.Columns("CJ_Temp")
            Me.columnSpare_1 = MyBase.Columns("Spare_1")
            Me.columnSpare_2 = MyBase.Columns("Spare_2")
            Me.columnSpare_3 = MyBase.Columns("Spare_3")
            Me.columnParts_Used = MyBase.Columns("Parts_Used")
            Me.columnCal_Duration = MyBase.Columns("Cal_Duration")
            Me.columnEngineer = MyBase.Columns("Engineer")
            Me.columnPartCode_1 = MyBase.Columns("PartCode_1")
            Me.columnPartCode_2 = MyBase.Columns("PartCode_2")
            Me.columnPartCode_3 = MyBase.Columns("PartCode_3")
            Me.columnPartCode_4 = MyBase.Columns("PartCode_4")
            Me.columnPartCode_5 = MyBase.Columns("PartCode_5")
            Me.columnPartCode_6 = MyBase.Columns("PartCode_6")
            Me.columnPartCode_7 = MyBase.Columns("PartCode_7")
            Me.columnPartCode_8 = MyBase.Columns("PartCode_8")
            Me.columnPartCode_9 = MyBase.Columns("PartCode_9")
            Me.columnPartCode_10 = MyBase.Columns("PartCode_10")
            Me.columnPartCode_11 = MyBase.Columns("PartCode_11")
            Me.columnPartCode_12 = MyBase.Columns("PartCode_12")
            Me.columnPartCode_13 = MyBase.Columns("PartCode_13")
            Me.columnPartCode_14 = MyBase.Columns("PartCode_14")
            Me.columnPartCode_15 = MyBase.Columns("PartCode_15")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnFast_Turnaround = MyBase.Columns("Fast_Turnaround")
            Me.columnTimestamp = MyBase.Columns("Timestamp")
        End Sub
        
    End Class
    
End Class
