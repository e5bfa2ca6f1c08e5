Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalibrationsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCal_Ref = New Global.System.Data.DataColumn("Cal_Ref", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Ref)
            Me.columnInst_ID = New Global.System.Data.DataColumn("Inst_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_ID)
            Me.columnCert_No = New Global.System.Data.DataColumn("Cert_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No)
            Me.columnCust_Ref = New Global.System.Data.DataColumn("Cust_Ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Ref)
            Me.columnCal_Date = New Global.System.Data.DataColumn("Cal_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date)
            Me.columnRec_Date = New Global.System.Data.DataColumn("Rec_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRec_Date)
            Me.columnProc_no = New Global.System.Data.DataColumn("Proc_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProc_no)
            Me.columnCal_By = New Global.System.Data.DataColumn("Cal_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_By)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnHumidity = New Global.System.Data.DataColumn("Humidity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumidity)
            Me.columnMVolt = New Global.System.Data.DataColumn("MVolt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVolt)
            Me.columnMFreq = New Global.System.Data.DataColumn("MFreq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreq)
            Me.columnCal_Int = New Global.System.Data.DataColumn("Cal_Int", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Int)
            Me.columnCert_Complete = New Global.System.Data.DataColumn("Cert_Complete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Complete)
            Me.columnQuality = New Global.System.Data.DataColumn("Quality", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuality)
            Me.columnComment_1 = New Global.System.Data.DataColumn("Comment_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_1)
            Me.columnComment_2 = New Global.System.Data.DataColumn("Comment_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_2)
            Me.columnComment_3 = New Global.System.Data.DataColumn("Comment_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_3)
            Me.columnComment_4 = New Global.System.Data.DataColumn("Comment_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_4)
            Me.columnComment_5 = New Global.System.Data.DataColumn("Comment_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment_5)
            Me.columnUncert1 = New Global.System.Data.DataColumn("Uncert1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert1)
            Me.columnUncert2 = New Global.System.Data.DataColumn("Uncert2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert2)
            Me.columnUncert3 = New Global.System.Data.DataColumn("Uncert3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert3)
            Me.columnUncert4 = New Global.System.Data.DataColumn("Uncert4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert4)
            Me.columnUncert5 = New Global.System.Data.DataColumn("Uncert5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert5)
            Me.columnUncert6 = New Global.System.Data.DataColumn("Uncert6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert6)
            Me.columnUncert7 = New Global.System.Data.DataColumn("Uncert7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert7)
            Me.columnUncert8 = New Global.System.Data.DataColumn("Uncert8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert8)
            Me.columnUncert9 = New Global.System.Data.DataColumn("Uncert9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert9)
            Me.columnUncert10 = New Global.System.Data.DataColumn("Uncert10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert10)
            Me.columnRepair_Cat = New Global.System.Data.DataColumn("Repair_Cat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepair_Cat)
            Me.columnJob_no = New Global.System.Data.DataColumn("Job_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_no)
            Me.columnOrder_No = New Global.System.Data.DataColumn("Order_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrder_No)
            Me.columnInvoice_No = New Global.System.Data.DataColumn("Invoice_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoice_No)
            Me.columnCust_Acc_No = New Global.System.Data.DataColumn("Cust_Acc_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Acc_No)
            Me.columnService_Required = New Global.System.Data.DataColumn("Service_Required", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnService_Required)
            Me.columnCalibration_Required = New Global.System.Data.DataColumn("Calibration_Required", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalibration_Required)
            Me.columnMax_Cost = New Global.System.Data.DataColumn("Max_Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMax_Cost)
            Me.columnTest_Time = New Global.System.Data.DataColumn("Test_Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Time)
            Me.columnRepair_Time = New Global.System.Data.DataColumn("Repair_Time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepair_Time)
            Me.columnJob_Comment_1 = New Global.System.Data.DataColumn("Job_Comment_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Comment_1)
            Me.columnJob_Comment_2 = New Global.System.Data.DataColumn("Job_Comment_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Comment_2)
            Me.columnCust_Comment1 = New Global.System.Data.DataColumn("Cust_Comment1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Comment1)
            Me.columnCust_Comment2 = New Global.System.Data.DataColumn("Cust_Comment2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCust_Comment2)
            Me.columnDamaged = New Global.System.Data.DataColumn("Damaged", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamaged)
            Me.columnRepair_cost = New Global.System.Data.DataColumn("Repair_cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepair_cost)
            Me.columnCal_Cost = New Global.System.Data.DataColumn("Cal_Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Cost)
            Me.columnParts_Cost = New Global.System.Data.DataColumn("Parts_Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParts_Cost)
            Me.columnQuote_Status = New Global.System.Data.DataColumn("Quote_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuote_Status)
            Me.columnReturned_With = New Global.System.Data.DataColumn("Returned_With", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturned_With)
            Me.columnUnder_Warranty = New Global.System.Data.DataColumn("Under_Warranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnder_Warranty)
            Me.columnDate_Dispatched = New Global.System.Data.DataColumn("Date_Dispatched", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Dispatched)
            Me.columnCarrier = New Global.System.Data.DataColumn("Carrier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrier)
            Me.columnTol_Title = New Global.System.Data.DataColumn("Tol_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTol_Title)
            Me.columnSubConName = New Global.System.Data.DataColumn("SubConName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubConName)
            Me.columnSubConOrderNo = New Global.System.Data.DataColumn("SubConOrderNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubConOrderNo)
            Me.columnDespToSubCon = New Global.System.Data.DataColumn("DespToSubCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDespToSubCon)
            Me.columnRecFromSubCon = New Global.System.Data.DataColumn("RecFromSubCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecFromSubCon)
            Me.columnActualCustName = New Global.System.Data.DataColumn("ActualCustName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualCustName)
            Me.columnTest_Val_Title = New Global.System.Data.DataColumn("Test_Val_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTest_Val_Title)
            Me.columnReading_Title = New Global.System.Data.DataColumn("Reading_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReading_Title)
            Me.columnResult_Opt = New Global.System.Data.DataColumn("Result_Opt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult_Opt)
            Me.columnPrint_Uncerts = New Global.System.Data.DataColumn("Print_Uncerts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrint_Uncerts)
            Me.columnCert_Title = New Global.System.Data.DataColumn("Cert_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Title)
            Me.columnLab_Number = New Global.System.Data.DataColumn("Lab_Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Number)
            Me.columnLab_Add_1 = New Global.System.Data.DataColumn("Lab_Add_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Add_1)
            Me.columnLab_Add_2 = New Global.System.Data.DataColumn("Lab_Add_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Add_2)
            Me.columnLab_Add_3 = New Global.System.Data.DataColumn("Lab_Add_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Add_3)
            Me.columnLab_Add_4 = New Global.System.Data.DataColumn("Lab_Add_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Add_4)
            Me.columnLab_Add_5 = New Global.System.Data.DataColumn("Lab_Add_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_Add_5)
            Me.columnSignatory_1 = New Global.System.Data.DataColumn("Signatory_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatory_1)
            Me.columnSignatory_2 = New Global.System.Data.DataColumn("Signatory_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatory_2)
            Me.columnSignatory_3 = New Global.System.Data.DataColumn("Signatory_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatory_3)
            Me.columnSignatory_4 = New Global.System.Data.DataColumn("Signatory_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatory_4)
            Me.columnSignatory_5 = New Global.System.Data.DataColumn("Signatory_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignatory_5)
            Me.columnSys_No = New Global.System.Data.DataColumn("Sys_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSys_No)
            Me.columnMarg_Pass = New Global.System.Data.DataColumn("Marg_Pass", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarg_Pass)
            Me.columnInst_Desc_1 = New Global.System.Data.DataColumn("Inst_Desc_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_1)
            Me.columnSerial_1 = New Global.System.Data.DataColumn("Serial_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_1)
            Me.columnCert_No_1 = New Global.System.Data.DataColumn("Cert_No_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_1)
            Me.columnCal_Date_1 = New Global.System.Data.DataColumn("Cal_Date_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_1)
            Me.columnCal_Period_1 = New Global.System.Data.DataColumn("Cal_Period_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_1)
            Me.columnInst_Desc_2 = New Global.System.Data.DataColumn("Inst_Desc_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_2)
            Me.columnSerial_2 = New Global.System.Data.DataColumn("Serial_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_2)
            Me.columnCert_No_2 = New Global.System.Data.DataColumn("Cert_No_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_2)
            Me.columnCal_Date_2 = New Global.System.Data.DataColumn("Cal_Date_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_2)
            Me.columnCal_Period_2 = New Global.System.Data.DataColumn("Cal_Period_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_2)
            Me.columnInst_Desc_3 = New Global.System.Data.DataColumn("Inst_Desc_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_3)
            Me.columnSerial_3 = New Global.System.Data.DataColumn("Serial_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_3)
            Me.columnCert_No_3 = New Global.System.Data.DataColumn("Cert_No_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_3)
            Me.columnCal_Date_3 = New Global.System.Data.DataColumn("Cal_Date_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_3)
            Me.columnCal_Period_3 = New Global.System.Data.DataColumn("Cal_Period_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_3)
            Me.columnInst_Desc_4 = New Global.System.Data.DataColumn("Inst_Desc_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_4)
            Me.columnSerial_4 = New Global.System.Data.DataColumn("Serial_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_4)
            Me.columnCert_No_4 = New Global.System.Data.DataColumn("Cert_No_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_4)
            Me.columnCal_Date_4 = New Global.System.Data.DataColumn("Cal_Date_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_4)
            Me.columnCal_Period_4 = New Global.System.Data.DataColumn("Cal_Period_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_4)
            Me.columnInst_Desc_5 = New Global.System.Data.DataColumn("Inst_Desc_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_5)
            Me.columnSerial_5 = New Global.System.Data.DataColumn("Serial_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_5)
            Me.columnCert_No_5 = New Global.System.Data.DataColumn("Cert_No_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_5)
            Me.columnCal_Date_5 = New Global.System.Data.DataColumn("Cal_Date_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_5)
            Me.columnCal_Period_5 = New Global.System.Data.DataColumn("Cal_Period_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_5)
            Me.columnInst_Desc_6 = New Global.System.Data.DataColumn("Inst_Desc_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_6)
            Me.columnSerial_6 = New Global.System.Data.DataColumn("Serial_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_6)
            Me.columnCert_No_6 = New Global.System.Data.DataColumn("Cert_No_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_6)
            Me.columnCal_Date_6 = New Global.System.Data.DataColumn("Cal_Date_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_6)
            Me.columnCal_Period_6 = New Global.System.Data.DataColumn("Cal_Period_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_6)
            Me.columnInst_Desc_7 = New Global.System.Data.DataColumn("Inst_Desc_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_7)
            Me.columnSerial_7 = New Global.System.Data.DataColumn("Serial_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_7)
            Me.columnCert_No_7 = New Global.System.Data.DataColumn("Cert_No_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_7)
            Me.columnCal_Date_7 = New Global.System.Data.DataColumn("Cal_Date_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_7)
            Me.columnCal_Period_7 = New Global.System.Data.DataColumn("Cal_Period_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_7)
            Me.columnInst_Desc_8 = New Global.System.Data.DataColumn("Inst_Desc_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_8)
            Me.columnSerial_8 = New Global.System.Data.DataColumn("Serial_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_8)
            Me.columnCert_No_8 = New Global.System.Data.DataColumn("Cert_No_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_8)
            Me.columnCal_Date_8 = New Global.System.Data.DataColumn("Cal_Date_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_8)
            Me.columnCal_Period_8 = New Global.System.Data.DataColumn("Cal_Period_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_8)
            Me.columnInst_Desc_9 = New Global.System.Data.DataColumn("Inst_Desc_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_9)
            Me.columnSerial_9 = New Global.System.Data.DataColumn("Serial_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_9)
            Me.columnCert_No_9 = New Global.System.Data.DataColumn("Cert_No_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_9)
            Me.columnCal_Date_9 = New Global.System.Data.DataColumn("Cal_Date_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_9)
            Me.columnCal_Period_9 = New Global.System.Data.DataColumn("Cal_Period_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_9)
            Me.columnInst_Desc_10 = New Global.System.Data.DataColumn("Inst_Desc_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_Desc_10)
            Me.columnSerial_10 = New Global.System.Data.DataColumn("Serial_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_10)
            Me.columnCert_No_10 = New Global.System.Data.DataColumn("Cert_No_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_No_10)
            Me.columnCal_Date_10 = New Global.System.Data.DataColumn("Cal_Date_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Date_10)
            Me.columnCal_Period_10 = New Global.System.Data.DataColumn("Cal_Period_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Period_10)
            Me.columnNAMAS = New Global.System.Data.DataColumn("NAMAS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAMAS)
            Me.columnCJ_Temp = New Global.System.Data.DataColumn("CJ_Temp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCJ_Temp)
            Me.columnSpare_1 = New Global.System.Data.DataColumn("Spare_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_1)
            Me.columnSpare_2 = New Global.System.Data.DataColumn("Spare_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_2)
            Me.columnSpare_3 = New Global.System.Data.DataColumn("Spare_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpare_3)
            Me.columnParts_Used = New Global.System.Data.DataColumn("Parts_Used", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParts_Used)
            Me.columnCal_Duration = New Global.System.Data.DataColumn("Cal_Duration", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Duration)
            Me.columnEngineer = New Global.System.Data.DataColumn("Engineer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineer)
            Me.columnPartCode_1 = New Global.System.Data.DataColumn("PartCode_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_1)
            Me.columnPartCode_2 = New Global.System.Data.DataColumn("PartCode_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_2)
            Me.columnPartCode_3 = New Global.System.Data.DataColumn("PartCode_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_3)
            Me.columnPartCode_4 = New Global.System.Data.DataColumn("PartCode_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_4)
            Me.columnPartCode_5 = New Global.System.Data.DataColumn("PartCode_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_5)
            Me.columnPartCode_6 = New Global.System.Data.DataColumn("PartCode_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_6)
            Me.columnPartCode_7 = New Global.System.Data.DataColumn("PartCode_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_7)
            Me.columnPartCode_8 = New Global.System.Data.DataColumn("PartCode_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_8)
            Me.columnPartCode_9 = New Global.System.Data.DataColumn("PartCode_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_9)
            Me.columnPartCode_10 = New Global.System.Data.DataColumn("PartCode_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_10)
            Me.columnPartCode_11 = New Global.System.Data.DataColumn("PartCode_11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_11)
            Me.columnPartCode_12 = New Global.System.Data.DataColumn("PartCode_12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_12)
            Me.columnPartCode_13 = New Global.System.Data.DataColumn("PartCode_13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_13)
            Me.columnPartCode_14 = New Global.System.Data.DataColumn("PartCode_14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_14)
            Me.columnPartCode_15 = New Global.System.Data.DataColumn("PartCode_15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartCode_15)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnFast_Turnaround = New Global.System.Data.DataColumn("Fast_Turnaround", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFast_Turnaround)
            Me.columnTimestamp = New Global.System.Data.DataColumn("Timestamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimestamp)
            Me.columnInst_ID.MaxLength = 20
            Me.columnCert_No.MaxLength = 20
            Me.columnCust_Ref.MaxLength = 20
            Me.columnCal_Date.MaxLength = 10
            Me.columnRec_Date.MaxLength = 10
            Me.columnProc_no.MaxLength = 20
            Me.columnCal_By.MaxLength = 20
            Me.columnVersion.MaxLength = 20
            Me.columnTemp.MaxLength = 12
            Me.columnHumidity.MaxLength = 12
            Me.columnMVolt.MaxLength = 12
            Me.columnMFreq.MaxLength = 12
            Me.columnCert_Complete.AllowDBNull = False
            Me.columnComment_1.MaxLength = 80
            Me.columnComment_2.MaxLength = 80
            Me.columnComment_3.MaxLength = 80
            Me.columnComment_4.MaxLength = 80
            Me.columnComment_5.MaxLength = 80
            Me.columnUncert1.MaxLength = 100
            Me.columnUncert2.MaxLength = 100
            Me.columnUncert3.MaxLength = 100
            Me.columnUncert4.MaxLength = 100
            Me.columnUncert5.MaxLength = 100
            Me.columnUncert6.MaxLength = 100
            Me.columnUncert7.MaxLength = 100
            Me.columnUncert8.MaxLength = 100
            Me.columnUncert9.MaxLength = 100
            Me.columnUncert10.MaxLength = 100
            Me.columnRepair_Cat.MaxLength = 1
            Me.columnJob_no.MaxLength = 10
            Me.columnOrder_No.MaxLength = 20
            Me.columnInvoice_No.MaxLength = 20
            Me.columnCust_Acc_No.MaxLength = 20
            Me.columnService_Required.MaxLength = 1
            Me.columnCalibration_Required.MaxLength = 1
            Me.columnMax_Cost.MaxLength = 10
            Me.columnTest_Time.MaxLength = 10
            Me.columnRepair_Time.MaxLength = 10
            Me.columnJob_Comment_1.MaxLength = 80
            Me.columnJob_Comment_2.MaxLength = 80
            Me.columnCust_Comment1.MaxLength = 80
            Me.columnCust_Comment2.MaxLength = 80
            Me.columnDamaged.MaxLength = 1
            Me.columnRepair_cost.MaxLength = 10
            Me.columnCal_Cost.MaxLength = 10
            Me.columnParts_Cost.MaxLength = 10
            Me.columnQuote_Status.MaxLength = 1
            Me.columnReturned_With.MaxLength = 80
            Me.columnUnder_Warranty.MaxLength = 1
            Me.columnDate_Dispatched.MaxLength = 10
            Me.columnCarrier.MaxLength = 15
            Me.columnTol_Title.MaxLength = 14
            Me.columnSubConName.MaxLength = 40
            Me.columnSubConOrderNo.MaxLength = 15
            Me.columnDespToSubCon.MaxLength = 10
            Me.columnRecFromSubCon.MaxLength = 10
            Me.columnActualCustName.MaxLength = 80
            Me.columnTest_Val_Title.MaxLength = 14
            Me.columnReading_Title.MaxLength = 14
            Me.columnResult_Opt.MaxLength = 1
            Me.columnPrint_Uncerts.MaxLength = 1
            Me.columnCert_Title.MaxLength = 60
            Me.columnLab_Number.MaxLength = 10
            Me.columnLab_Add_1.MaxLength = 60
            Me.columnLab_Add_2.MaxLength = 60
            Me.columnLab_Add_3.MaxLength = 60
            Me.columnLab_Add_4.MaxLength = 60
            Me.columnLab_Add_5.MaxLength = 60
            Me.columnSignatory_1.MaxLength = 15
            Me.columnSignatory_2.MaxLength = 15
            Me.columnSignatory_3.MaxLength = 15
            Me.columnSignatory_4.MaxLength = 15
            Me.columnSignatory_5.MaxLength = 15
            Me.columnSys_No.MaxLength = 4
            Me.columnInst_Desc_1.MaxLength = 40
            Me.columnSerial_1.MaxLength = 20
            Me.columnCert_No_1.MaxLength = 15
            Me.columnCal_Date_1.MaxLength = 10
            Me.columnCal_Period_1.MaxLength = 3
            Me.columnInst_Desc_2.MaxLength = 40
            Me.columnSerial_2.MaxLength = 20
            Me.columnCert_No_2.MaxLength = 15
            Me.columnCal_Date_2.MaxLength = 10
            Me.columnCal_Period_2.MaxLength = 3
            Me.columnInst_Desc_3.MaxLength = 40
            Me.columnSerial_3.MaxLength = 20
            Me.columnCert_No_3.MaxLength = 15
            Me.columnCal_Date_3.MaxLength = 10
            Me.columnCal_Period_3.MaxLength = 3
            Me.columnInst_Desc_4.MaxLength = 40
            Me.columnSerial_4.MaxLength = 20
            Me.columnCert_No_4.MaxLength = 15
            Me.columnCal_Date_4.MaxLength = 10
            Me.columnCal_Period_4.MaxLength = 3
            Me.columnInst_Desc_5.MaxLength = 40
            Me.columnSerial_5.MaxLength = 20
            Me.columnCert_No_5.MaxLength = 15
            Me.columnCal_Date_5.MaxLength = 10
            Me.columnCal_Period_5.MaxLength = 3
            Me.columnInst_Desc_6.MaxLength = 40
            Me.columnSerial_6.MaxLength = 20
            Me.columnCert_No_6.MaxLength = 15
            Me.columnCal_Date_6.MaxLength = 10
            Me.columnCal_Period_6.MaxLength = 3
            Me.columnInst_Desc_7.MaxLength = 40
            Me.columnSerial_7.MaxLength = 20
            Me.columnCert_No_7.MaxLength = 15
            Me.columnCal_Date_7.MaxLength = 10
            Me.columnCal_Period_7.MaxLength = 3
            Me.columnInst_Desc_8.MaxLength = 40
            Me.columnSerial_8.MaxLength = 20
            Me.columnCert_No_8.MaxLength = 15
            Me.columnCal_Date_8.MaxLength = 10
            Me.columnCal_Period_8.MaxLength = 3
            Me.columnInst_Desc_9.MaxLength = 40
            Me.columnSerial_9.MaxLength = 20
            Me.columnCert_No_9.MaxLength = 15
            Me.columnCal_Date_9.MaxLength = 10
            Me.columnCal_Period_9.MaxLength = 3
            Me.columnInst_Desc_10.MaxLength = 40
            Me.columnSerial_10.MaxLength = 20
            Me.columnCert_No_10.MaxLength = 15
            Me.columnCal_Date_10.MaxLength = 10
            Me.columnCal_Period_10.MaxLength = 3
            Me.columnNAMAS.MaxLength = 1
            Me.columnCJ_Temp.MaxLength = 5
            Me.columnSpare_1.MaxLength = 20
            Me.columnSpare_2.MaxLength = 20
            Me.columnSpare_3.MaxLength = 20
            Me.columnParts_Used.MaxLength = 20
            Me.columnEngineer.MaxLength = 20
            Me.columnPartCode_1.MaxLength = 5
            Me.columnPartCode_2.MaxLength = 5
            Me.columnPartCode_3.MaxLength = 5
            Me.columnPartCode_4.MaxLength = 5
            Me.columnPartCode_5.MaxLength = 5
            Me.columnPartCode_6.MaxLength = 5
            Me.columnPartCode_7.MaxLength = 5
            Me.columnPartCode_8.MaxLength = 5
            Me.columnPartCode_9.MaxLength = 5
            Me.columnPartCode_10.MaxLength = 5
            Me.columnPartCode_11.MaxLength = 5
            Me.columnPartCode_12.MaxLength = 5
            Me.columnPartCode_13.MaxLength = 5
            Me.columnPartCode_14.MaxLength = 5
            Me.columnPartCode_15.MaxLength = 5
            Me.columnCategory.MaxLength = 80
            Me.columnFast_Turnaround.MaxLength = 1
        End Sub
        
    End Class
    
End Class
