Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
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
    
End Class
