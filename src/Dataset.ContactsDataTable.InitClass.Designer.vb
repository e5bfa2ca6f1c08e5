Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ContactsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContactsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAccount_No = New Global.System.Data.DataColumn("Account_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccount_No)
            Me.columnCompany_Name = New Global.System.Data.DataColumn("Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany_Name)
            Me.columnAdd1 = New Global.System.Data.DataColumn("Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd1)
            Me.columnAdd2 = New Global.System.Data.DataColumn("Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd2)
            Me.columnAdd3 = New Global.System.Data.DataColumn("Add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd3)
            Me.columnAdd4 = New Global.System.Data.DataColumn("Add4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd4)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnPostcode = New Global.System.Data.DataColumn("Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostcode)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnCalibration_Contract_no = New Global.System.Data.DataColumn("Calibration Contract no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalibration_Contract_no)
            Me.columnLast_Updated = New Global.System.Data.DataColumn("Last_Updated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Updated)
            Me._columnGood_bad_new = New Global.System.Data.DataColumn("Good,bad,new", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGood_bad_new.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGood_bad_new")
            Me._columnGood_bad_new.ExtendedProperties.Add("Generator_UserColumnName", "Good,bad,new")
            MyBase.Columns.Add(Me._columnGood_bad_new)
            Me.columnISO = New Global.System.Data.DataColumn("ISO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISO)
            Me.columnNAMAS = New Global.System.Data.DataColumn("NAMAS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAMAS)
            Me.columnMechLab = New Global.System.Data.DataColumn("MechLab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMechLab)
            Me.columnDCLFLAb = New Global.System.Data.DataColumn("DCLFLAb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCLFLAb)
            Me.columnPresLab = New Global.System.Data.DataColumn("PresLab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresLab)
            Me.columnRFLab = New Global.System.Data.DataColumn("RFLab", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRFLab)
            Me.columnCompanyType = New Global.System.Data.DataColumn("CompanyType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyType)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnJob_Func_1 = New Global.System.Data.DataColumn("Job Func 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Func_1)
            Me.columnExt_1 = New Global.System.Data.DataColumn("Ext 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt_1)
            Me.columnFAX_1 = New Global.System.Data.DataColumn("FAX 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_1)
            Me.columnEMAIL_1 = New Global.System.Data.DataColumn("EMAIL 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_1)
            Me.columnLast_Contact_1 = New Global.System.Data.DataColumn("Last Contact 1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Contact_1)
            Me.columnContact_Name_2 = New Global.System.Data.DataColumn("Contact Name 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Name_2)
            Me.columnJob_Func_2 = New Global.System.Data.DataColumn("Job Func 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Func_2)
            Me.columnExt_2 = New Global.System.Data.DataColumn("Ext 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt_2)
            Me.columnFAX_2 = New Global.System.Data.DataColumn("FAX 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_2)
            Me.columnEMAIL_2 = New Global.System.Data.DataColumn("EMAIL 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_2)
            Me.columnContact_Name_3 = New Global.System.Data.DataColumn("Contact Name 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Name_3)
            Me.columnJob_Func_3 = New Global.System.Data.DataColumn("Job Func 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Func_3)
            Me.columnExt_3 = New Global.System.Data.DataColumn("Ext 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt_3)
            Me.columnFAX_3 = New Global.System.Data.DataColumn("FAX 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_3)
            Me.columnEMAIL_3 = New Global.System.Data.DataColumn("EMAIL 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_3)
            Me.columnLast_Contact_3 = New Global.System.Data.DataColumn("Last Contact 3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Contact_3)
            Me.columnContact_Name_4 = New Global.System.Data.DataColumn("Contact Name 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact_Name_4)
            Me.columnJob_Func_4 = New Global.System.Data.DataColumn("Job Func 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Func_4)
            Me.columnExt_4 = New Global.System.Data.DataColumn("Ext 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExt_4)
            Me.columnFAX_4 = New Global.System.Data.DataColumn("FAX 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_4)
            Me.columnEMAIL_4 = New Global.System.Data.DataColumn("EMAIL 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL_4)
            Me.columnLast_Contact_4 = New Global.System.Data.DataColumn("Last Contact 4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Contact_4)
            Me.columnProduct_Desc_1 = New Global.System.Data.DataColumn("Product Desc 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_1)
            Me.columnProduct_Date_1 = New Global.System.Data.DataColumn("Product Date 1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_1)
            Me.columnProduct_Status_1 = New Global.System.Data.DataColumn("Product Status 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_1)
            Me.columnComments_1 = New Global.System.Data.DataColumn("Comments 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_1)
            Me.columnSerial_no1 = New Global.System.Data.DataColumn("Serial no1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no1)
            Me.columnProduct_Desc_2 = New Global.System.Data.DataColumn("Product Desc 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_2)
            Me.columnProduct_Date_2 = New Global.System.Data.DataColumn("Product Date 2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_2)
            Me.columnProduct_Status_2 = New Global.System.Data.DataColumn("Product Status 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_2)
            Me.columnComments_2 = New Global.System.Data.DataColumn("Comments 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_2)
            Me.columnSerial_no2 = New Global.System.Data.DataColumn("Serial no2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no2)
            Me.columnProduct_Desc_3 = New Global.System.Data.DataColumn("Product Desc 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_3)
            Me.columnProduct_Date_3 = New Global.System.Data.DataColumn("Product Date 3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_3)
            Me.columnProduct_Status_3 = New Global.System.Data.DataColumn("Product Status 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_3)
            Me.columnComments_3 = New Global.System.Data.DataColumn("Comments 3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_3)
            Me.columnSerial_no3 = New Global.System.Data.DataColumn("Serial no3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no3)
            Me.columnProduct_Desc_4 = New Global.System.Data.DataColumn("Product Desc 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_4)
            Me.columnProduct_Date_4 = New Global.System.Data.DataColumn("Product Date 4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_4)
            Me.columnProduct_Status_4 = New Global.System.Data.DataColumn("Product Status 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_4)
            Me.columnComments_4 = New Global.System.Data.DataColumn("Comments 4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_4)
            Me.columnSerial_no4 = New Global.System.Data.DataColumn("Serial no4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no4)
            Me.columnProduct_Desc_5 = New Global.System.Data.DataColumn("Product Desc 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_5)
            Me.columnProduct_Date_5 = New Global.System.Data.DataColumn("Product Date 5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_5)
            Me.columnProduct_Status_5 = New Global.System.Data.DataColumn("Product Status 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_5)
            Me.columnComments_5 = New Global.System.Data.DataColumn("Comments 5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_5)
            Me.columnSerial_no5 = New Global.System.Data.DataColumn("Serial no5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no5)
            Me.columnProduct_Desc_6 = New Global.System.Data.DataColumn("Product Desc 6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_6)
            Me.columnProduct_Date_6 = New Global.System.Data.DataColumn("Product Date 6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_6)
            Me.columnProduct_Status_6 = New Global.System.Data.DataColumn("Product Status 6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_6)
            Me.columnComments_6 = New Global.System.Data.DataColumn("Comments 6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_6)
            Me.columnSerial_no6 = New Global.System.Data.DataColumn("Serial no6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerial_no6)
            Me.columnProduct_Desc_7 = New Global.System.Data.DataColumn("Product Desc 7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_7)
            Me.columnProduct_Status_7 = New Global.System.Data.DataColumn("Product Status 7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_7)
            Me.columnComments_7 = New Global.System.Data.DataColumn("Comments 7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_7)
            Me.columnProduct_Desc_8 = New Global.System.Data.DataColumn("Product Desc 8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_8)
            Me.columnProduct_Status_8 = New Global.System.Data.DataColumn("Product Status 8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_8)
            Me.columnComments_8 = New Global.System.Data.DataColumn("Comments 8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_8)
            Me.columnProduct_Desc_9 = New Global.System.Data.DataColumn("Product Desc 9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_9)
            Me.columnProduct_Status_9 = New Global.System.Data.DataColumn("Product Status 9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_9)
            Me.columnComments_9 = New Global.System.Data.DataColumn("Comments 9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_9)
            Me.columnProduct_Desc_10 = New Global.System.Data.DataColumn("Product Desc 10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Desc_10)
            Me.columnProduct_Status_10 = New Global.System.Data.DataColumn("Product Status 10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Status_10)
            Me.columnComments_10 = New Global.System.Data.DataColumn("Comments 10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments_10)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnRecontact_Date = New Global.System.Data.DataColumn("Recontact Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecontact_Date)
            Me.columnDo_not_include_in_mail_shot = New Global.System.Data.DataColumn("Do not include in mail shot", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDo_not_include_in_mail_shot)
            Me.columnReason_For_ReContact = New Global.System.Data.DataColumn("Reason For ReContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReason_For_ReContact)
            Me.columnSite = New Global.System.Data.DataColumn("Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnDeptHead = New Global.System.Data.DataColumn("DeptHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptHead)
            Me.columnDept = New Global.System.Data.DataColumn("Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDept)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnRecall_Include = New Global.System.Data.DataColumn("Recall_Include", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecall_Include)
            Me.columnRecall_Collate = New Global.System.Data.DataColumn("Recall_Collate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecall_Collate)
            Me.columnCollect_Region = New Global.System.Data.DataColumn("Collect Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollect_Region)
            Me.columnCollect_Date = New Global.System.Data.DataColumn("Collect Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollect_Date)
            Me.columnMailshot = New Global.System.Data.DataColumn("Mailshot", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailshot)
            Me.columnCarriage_Type = New Global.System.Data.DataColumn("Carriage Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriage_Type)
            Me.columnContract = New Global.System.Data.DataColumn("Contract", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContract)
            Me.columnInv_Account_No = New Global.System.Data.DataColumn("Inv_Account_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Account_No)
            Me.columnInv_Contact_Name = New Global.System.Data.DataColumn("Inv_Contact_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Contact_Name)
            Me.columnInv_Company_Name = New Global.System.Data.DataColumn("Inv_Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Company_Name)
            Me.columnInv_Add1 = New Global.System.Data.DataColumn("Inv_Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Add1)
            Me.columnInv_Add2 = New Global.System.Data.DataColumn("Inv_Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Add2)
            Me.columnInv_Add3 = New Global.System.Data.DataColumn("Inv_Add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Add3)
            Me.columnInv_Add4 = New Global.System.Data.DataColumn("Inv_Add4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Add4)
            Me.columnInv_County = New Global.System.Data.DataColumn("Inv_County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_County)
            Me.columnInv_Postcode = New Global.System.Data.DataColumn("Inv_Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Postcode)
            Me.columnInv_Country = New Global.System.Data.DataColumn("Inv_Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Country)
            Me.columnInv_Tel = New Global.System.Data.DataColumn("Inv_Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Tel)
            Me.columnInv_Fax = New Global.System.Data.DataColumn("Inv_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Fax)
            Me.columnInv_Email = New Global.System.Data.DataColumn("Inv_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInv_Email)
            Me.columnExclude = New Global.System.Data.DataColumn("Exclude", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExclude)
            Me.columnDate_Created = New Global.System.Data.DataColumn("Date_Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Created)
            Me.columnNumber_of_employees = New Global.System.Data.DataColumn("Number of employees", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumber_of_employees)
            Me.columnLab_number = New Global.System.Data.DataColumn("Lab number", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLab_number)
            Me.columnLast_Contact_2 = New Global.System.Data.DataColumn("Last Contact 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Contact_2)
            Me.columnProduct_Date_7 = New Global.System.Data.DataColumn("Product Date 7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_7)
            Me.columnProduct_Date_8 = New Global.System.Data.DataColumn("Product Date 8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_8)
            Me.columnProduct_Date_9 = New Global.System.Data.DataColumn("Product Date 9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_9)
            Me.columnProduct_Date_10 = New Global.System.Data.DataColumn("Product Date 10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProduct_Date_10)
            Me.columnCollect_Frequency = New Global.System.Data.DataColumn("Collect Frequency", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollect_Frequency)
            Me.columnCollect_Cost = New Global.System.Data.DataColumn("Collect Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollect_Cost)
            Me.columnSupport_Type = New Global.System.Data.DataColumn("Support Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupport_Type)
            Me.columnCarriage_Cost = New Global.System.Data.DataColumn("Carriage Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarriage_Cost)
            Me.columnVAT_Rate = New Global.System.Data.DataColumn("VAT Rate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT_Rate)
            Me.columnLast_Update_SQL = New Global.System.Data.DataColumn("Last_Update_SQL", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLast_Update_SQL)
            Me.columnDefault_Currency = New Global.System.Data.DataColumn("Default_Currency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault_Currency)
            Me.columnCreditHold = New Global.System.Data.DataColumn("CreditHold", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditHold)
            Me.columnProblem = New Global.System.Data.DataColumn("Problem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProblem)
            Me.columnMailshot_Ref = New Global.System.Data.DataColumn("Mailshot_Ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailshot_Ref)
            Me.columnMailshot_Log = New Global.System.Data.DataColumn("Mailshot_Log", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailshot_Log)
            Me.columnMailshot_Date = New Global.System.Data.DataColumn("Mailshot_Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailshot_Date)
            Me.columnDisc_5_Qty_3 = New Global.System.Data.DataColumn("Disc_5_Qty_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_5_Qty_3)
            Me.columnDisc_5_Qty_2 = New Global.System.Data.DataColumn("Disc_5_Qty_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_5_Qty_2)
            Me.columnDisc_5_Qty_1 = New Global.System.Data.DataColumn("Disc_5_Qty_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_5_Qty_1)
            Me.columnDisc_5_Stock = New Global.System.Data.DataColumn("Disc_5_Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_5_Stock)
            Me.columnDisc_4_Qty_3 = New Global.System.Data.DataColumn("Disc_4_Qty_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_4_Qty_3)
            Me.columnDisc_4_Qty_2 = New Global.System.Data.DataColumn("Disc_4_Qty_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_4_Qty_2)
            Me.columnDisc_4_Qty_1 = New Global.System.Data.DataColumn("Disc_4_Qty_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_4_Qty_1)
            Me.columnCreated_By = New Global.System.Data.DataColumn("Created_By", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated_By)
            Me.columnDisc_1_Stock = New Global.System.Data.DataColumn("Disc_1_Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_1_Stock)
            Me.columnDisc_1_Qty_1 = New Global.System.Data.DataColumn("Disc_1_Qty_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_1_Qty_1)
            Me.columnDisc_1_Qty_2 = New Global.System.Data.DataColumn("Disc_1_Qty_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_1_Qty_2)
            Me.columnDisc_1_Qty_3 = New Global.System.Data.DataColumn("Disc_1_Qty_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_1_Qty_3)
            Me.columnDisc_2_Stock = New Global.System.Data.DataColumn("Disc_2_Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_2_Stock)
            Me.columnDisc_2_Qty_1 = New Global.System.Data.DataColumn("Disc_2_Qty_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_2_Qty_1)
            Me.columnDisc_2_Qty_2 = New Global.System.Data.DataColumn("Disc_2_Qty_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_2_Qty_2)
            Me.columnDisc_2_Qty_3 = New Global.System.Data.DataColumn("Disc_2_Qty_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_2_Qty_3)
            Me.columnDisc_3_Stock = New Global.System.Data.DataColumn("Disc_3_Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_3_Stock)
            Me.columnDisc_3_Qty_1 = New Global.System.Data.DataColumn("Disc_3_Qty_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_3_Qty_1)
            Me.columnDisc_3_Qty_2 = New Global.System.Data.DataColumn("Disc_3_Qty_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_3_Qty_2)
            Me.columnDisc_3_Qty_3 = New Global.System.Data.DataColumn("Disc_3_Qty_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_3_Qty_3)
            Me.columnDisc_4_Stock = New Global.System.Data.DataColumn("Disc_4_Stock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisc_4_Stock)
            Me.columnAccount_No.MaxLength = 50
            Me.columnCompany_Name.MaxLength = 50
            Me.columnAdd1.MaxLength = 50
            Me.columnAdd2.MaxLength = 50
            Me.columnAdd3.MaxLength = 50
            Me.columnAdd4.MaxLength = 50
            Me.columnCounty.MaxLength = 50
            Me.columnPostcode.MaxLength = 50
            Me.columnCountry.MaxLength = 20
            Me.columnTel.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnEmail.MaxLength = 50
            Me.columnCalibration_Contract_no.MaxLength = 50
            Me.columnLast_Updated.MaxLength = 50
            Me._columnGood_bad_new.MaxLength = 50
            Me.columnCompanyType.MaxLength = 50
            Me.columnDiscount.MaxLength = 50
            Me.columnUserName.MaxLength = 50
            Me.columnJob_Func_1.MaxLength = 50
            Me.columnExt_1.MaxLength = 50
            Me.columnFAX_1.MaxLength = 50
            Me.columnEMAIL_1.MaxLength = 50
            Me.columnContact_Name_2.MaxLength = 50
            Me.columnJob_Func_2.MaxLength = 50
            Me.columnExt_2.MaxLength = 50
            Me.columnFAX_2.MaxLength = 50
            Me.columnEMAIL_2.MaxLength = 50
            Me.columnContact_Name_3.MaxLength = 50
            Me.columnJob_Func_3.MaxLength = 50
            Me.columnExt_3.MaxLength = 50
            Me.columnFAX_3.MaxLength = 50
            Me.columnEMAIL_3.MaxLength = 50
            Me.columnContact_Name_4.MaxLength = 50
            Me.columnJob_Func_4.MaxLength = 50
            Me.columnExt_4.MaxLength = 50
            Me.columnFAX_4.MaxLength = 50
            Me.columnEMAIL_4.MaxLength = 50
            Me.columnProduct_Desc_1.MaxLength = 50
            Me.columnProduct_Status_1.MaxLength = 50
            Me.columnComments_1.MaxLength = 50
            Me.columnSerial_no1.MaxLength = 50
            Me.columnProduct_Desc_2.MaxLength = 50
            Me.columnProduct_Status_2.MaxLength = 50
            Me.columnComments_2.MaxLength = 50
            Me.columnSerial_no2.MaxLength = 50
            Me.columnProduct_Desc_3.MaxLength = 50
            Me.columnProduct_Status_3.MaxLength = 50
            Me.columnComments_3.MaxLength = 50
            Me.columnSerial_no3.MaxLength = 50
            Me.columnProduct_Desc_4.MaxLength = 50
            Me.columnProduct_Status_4.MaxLength = 50
            Me.columnComments_4.MaxLength = 50
            Me.columnSerial_no4.MaxLength = 50
            Me.columnProduct_Desc_5.MaxLength = 50
            Me.columnProduct_Status_5.MaxLength = 50
            Me.columnComments_5.MaxLength = 50
            Me.columnSerial_no5.MaxLength = 50
            Me.columnProduct_Desc_6.MaxLength = 50
            Me.columnProduct_Status_6.MaxLength = 50
            Me.columnComments_6.MaxLength = 50
            Me.columnSerial_no6.MaxLength = 50
            Me.columnProduct_Desc_7.MaxLength = 50
            Me.columnProduct_Status_7.MaxLength = 50
            Me.columnComments_7.MaxLength = 50
            Me.columnProduct_Desc_8.MaxLength = 50
            Me.columnProduct_Status_8.MaxLength = 50
            Me.columnComments_8.MaxLength = 50
            Me.columnProduct_Desc_9.MaxLength = 50
            Me.columnProduct_Status_9.MaxLength = 50
            Me.columnComments_9.MaxLength = 50
            Me.columnProduct_Desc_10.MaxLength = 50
            Me.columnProduct_Status_10.MaxLength = 50
            Me.columnComments_10.MaxLength = 50
            Me.columnNotes.MaxLength = 2147483647
            Me.columnReason_For_ReContact.MaxLength = 100
            Me.columnSite.MaxLength = 40
            Me.columnDeptHead.MaxLength = 40
            Me.columnDept.MaxLength = 40
            Me.columnLocation.MaxLength = 40
            Me.columnCollect_Region.MaxLength = 50
            Me.columnCarriage_Type.MaxLength = 80
            Me.columnInv_Account_No.MaxLength = 50
            Me.columnInv_Contact_Name.MaxLength = 50
            Me.columnInv_Company_Name.MaxLength = 50
            Me.columnInv_Add1.MaxLength = 50
            Me.columnInv_Add2.MaxLength = 50
            Me.columnInv_Add3.MaxLength = 50
            Me.columnInv_Add4.MaxLength = 50
            Me.columnInv_County.MaxLength = 50
            Me.columnInv_Postcode.MaxLength = 50
            Me.columnInv_Country.MaxLength = 50
            Me.columnInv_Tel.MaxLength = 50
            Me.columnInv_Fax.MaxLength = 50
            Me.columnInv_Email.MaxLength = 50
            Me.columnLast_Contact_2.MaxLength = 255
            Me.columnProduct_Date_7.MaxLength = 255
            Me.columnProduct_Date_8.MaxLength = 255
            Me.columnProduct_Date_9.MaxLength = 255
            Me.columnProduct_Date_10.MaxLength = 255
            Me.columnCollect_Cost.MaxLength = 255
            Me.columnSupport_Type.MaxLength = 255
            Me.columnCarriage_Cost.MaxLength = 255
            Me.columnVAT_Rate.MaxLength = 255
            Me.columnDefault_Currency.MaxLength = 255
            Me.columnCreditHold.DefaultValue = CType(false,Boolean)
            Me.columnProblem.DefaultValue = CType(false,Boolean)
            Me.columnMailshot_Ref.MaxLength = 255
            Me.columnMailshot_Log.MaxLength = 255
            Me.columnMailshot_Date.MaxLength = 255
            Me.columnDisc_5_Qty_3.MaxLength = 255
            Me.columnDisc_5_Qty_2.MaxLength = 255
            Me.columnDisc_5_Qty_1.MaxLength = 255
            Me.columnDisc_5_Stock.MaxLength = 255
            Me.columnDisc_4_Qty_3.MaxLength = 255
            Me.columnDisc_4_Qty_2.MaxLength = 255
            Me.columnDisc_4_Qty_1.MaxLength = 255
            Me.columnCreated_By.MaxLength = 255
            Me.columnDisc_1_Stock.MaxLength = 255
            Me.columnDisc_1_Qty_1.MaxLength = 255
            Me.columnDisc_1_Qty_2.MaxLength = 255
            Me.columnDisc_1_Qty_3.MaxLength = 255
            Me.columnDisc_2_Stock.MaxLength = 255
            Me.columnDisc_2_Qty_1.MaxLength = 255
            Me.columnDisc_2_Qty_2.MaxLength = 255
            Me.columnDisc_2_Qty_3.MaxLength = 255
            Me.columnDisc_3_Stock.MaxLength = 255
            Me.columnDisc_3_Qty_1.MaxLength = 255
            Me.columnDisc_3_Qty_2.MaxLength = 255
            Me.columnDisc_3_Qty_3.MaxLength = 255
            Me.columnDisc_4_Stock.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactsRow(builder)
        End Function
        
    End Class
    
End Class
