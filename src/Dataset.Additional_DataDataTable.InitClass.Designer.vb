Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Additional_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Additional_DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCal_Ref = New Global.System.Data.DataColumn("Cal_Ref", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCal_Ref)
            Me.columnInst_ID = New Global.System.Data.DataColumn("Inst_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInst_ID)
            Me.columnRetBy_Account_No = New Global.System.Data.DataColumn("RetBy_Account_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Account_No)
            Me.columnRetBy_Company_Name = New Global.System.Data.DataColumn("RetBy_Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Company_Name)
            Me.columnRetBy_Add1 = New Global.System.Data.DataColumn("RetBy_Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Add1)
            Me.columnRetBy_Add2 = New Global.System.Data.DataColumn("RetBy_Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Add2)
            Me.columnRetBy_Add3 = New Global.System.Data.DataColumn("RetBy_Add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Add3)
            Me.columnRetBy_Add4 = New Global.System.Data.DataColumn("RetBy_Add4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Add4)
            Me.columnRetBy_Site = New Global.System.Data.DataColumn("RetBy_Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Site)
            Me.columnRetBy_Dept = New Global.System.Data.DataColumn("RetBy_Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Dept)
            Me.columnRetBy_Location = New Global.System.Data.DataColumn("RetBy_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Location)
            Me.columnRetBy_UserName = New Global.System.Data.DataColumn("RetBy_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_UserName)
            Me.columnRetBy_DeptHead = New Global.System.Data.DataColumn("RetBy_DeptHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_DeptHead)
            Me.columnRetBy_Fax = New Global.System.Data.DataColumn("RetBy_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Fax)
            Me.columnRetBy_Tel = New Global.System.Data.DataColumn("RetBy_Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_Tel)
            Me.columnRetBy_email = New Global.System.Data.DataColumn("RetBy_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetBy_email)
            Me.columnCert_Account_No = New Global.System.Data.DataColumn("Cert_Account_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Account_No)
            Me.columnCert_Company_Name = New Global.System.Data.DataColumn("Cert_Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Company_Name)
            Me.columnCert_Add1 = New Global.System.Data.DataColumn("Cert_Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Add1)
            Me.columnCert_Add2 = New Global.System.Data.DataColumn("Cert_Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Add2)
            Me.columnCert_Add3 = New Global.System.Data.DataColumn("Cert_Add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Add3)
            Me.columnCert_Add4 = New Global.System.Data.DataColumn("Cert_Add4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Add4)
            Me.columnCert_Site = New Global.System.Data.DataColumn("Cert_Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Site)
            Me.columnCert_Dept = New Global.System.Data.DataColumn("Cert_Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Dept)
            Me.columnCert_Location = New Global.System.Data.DataColumn("Cert_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Location)
            Me.columnCert_UserName = New Global.System.Data.DataColumn("Cert_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_UserName)
            Me.columnCert_DeptHead = New Global.System.Data.DataColumn("Cert_DeptHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_DeptHead)
            Me.columnCert_Fax = New Global.System.Data.DataColumn("Cert_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Fax)
            Me.columnCert_Tel = New Global.System.Data.DataColumn("Cert_Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_Tel)
            Me.columnCert_email = New Global.System.Data.DataColumn("Cert_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCert_email)
            Me.columnDispTo_Account_No = New Global.System.Data.DataColumn("DispTo_Account_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Account_No)
            Me.columnDispTo_Company_Name = New Global.System.Data.DataColumn("DispTo_Company_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Company_Name)
            Me.columnDispTo_Add1 = New Global.System.Data.DataColumn("DispTo_Add1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Add1)
            Me.columnDispTo_Add2 = New Global.System.Data.DataColumn("DispTo_Add2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Add2)
            Me.columnDispTo_Add3 = New Global.System.Data.DataColumn("DispTo_Add3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Add3)
            Me.columnDispTo_Add4 = New Global.System.Data.DataColumn("DispTo_Add4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Add4)
            Me.columnDispTo_Site = New Global.System.Data.DataColumn("DispTo_Site", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Site)
            Me.columnDispTo_Dept = New Global.System.Data.DataColumn("DispTo_Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Dept)
            Me.columnDispTo_Location = New Global.System.Data.DataColumn("DispTo_Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Location)
            Me.columnDispTo_UserName = New Global.System.Data.DataColumn("DispTo_UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_UserName)
            Me.columnDispTo_DeptHead = New Global.System.Data.DataColumn("DispTo_DeptHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_DeptHead)
            Me.columnDispTo_Fax = New Global.System.Data.DataColumn("DispTo_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Fax)
            Me.columnDispTo_Tel = New Global.System.Data.DataColumn("DispTo_Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_Tel)
            Me.columnDispTo_email = New Global.System.Data.DataColumn("DispTo_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispTo_email)
            Me.columnCustMemo = New Global.System.Data.DataColumn("CustMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustMemo)
            Me.columnJobMemo = New Global.System.Data.DataColumn("JobMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobMemo)
            Me.columnQuoteMemo = New Global.System.Data.DataColumn("QuoteMemo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuoteMemo)
            Me.columnQuote_No = New Global.System.Data.DataColumn("Quote_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuote_No)
            Me.columnPCount_1 = New Global.System.Data.DataColumn("PCount_1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_1)
            Me.columnPDesc_1 = New Global.System.Data.DataColumn("PDesc_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_1)
            Me.columnPCode_1 = New Global.System.Data.DataColumn("PCode_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_1)
            Me.columnPCost_1 = New Global.System.Data.DataColumn("PCost_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_1)
            Me.columnPCount_2 = New Global.System.Data.DataColumn("PCount_2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_2)
            Me.columnPDesc_2 = New Global.System.Data.DataColumn("PDesc_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_2)
            Me.columnPCode_2 = New Global.System.Data.DataColumn("PCode_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_2)
            Me.columnPCost_2 = New Global.System.Data.DataColumn("PCost_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_2)
            Me.columnPCount_3 = New Global.System.Data.DataColumn("PCount_3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_3)
            Me.columnPDesc_3 = New Global.System.Data.DataColumn("PDesc_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_3)
            Me.columnPCode_3 = New Global.System.Data.DataColumn("PCode_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_3)
            Me.columnPCost_3 = New Global.System.Data.DataColumn("PCost_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_3)
            Me.columnPCount_4 = New Global.System.Data.DataColumn("PCount_4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_4)
            Me.columnPDesc_4 = New Global.System.Data.DataColumn("PDesc_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_4)
            Me.columnPCode_4 = New Global.System.Data.DataColumn("PCode_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_4)
            Me.columnPCost_4 = New Global.System.Data.DataColumn("PCost_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_4)
            Me.columnPCount_5 = New Global.System.Data.DataColumn("PCount_5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_5)
            Me.columnPDesc_5 = New Global.System.Data.DataColumn("PDesc_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_5)
            Me.columnPCode_5 = New Global.System.Data.DataColumn("PCode_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_5)
            Me.columnPCost_5 = New Global.System.Data.DataColumn("PCost_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_5)
            Me.columnPCount_6 = New Global.System.Data.DataColumn("PCount_6", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_6)
            Me.columnPDesc_6 = New Global.System.Data.DataColumn("PDesc_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_6)
            Me.columnPCode_6 = New Global.System.Data.DataColumn("PCode_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_6)
            Me.columnPCost_6 = New Global.System.Data.DataColumn("PCost_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_6)
            Me.columnPCount_7 = New Global.System.Data.DataColumn("PCount_7", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_7)
            Me.columnPDesc_7 = New Global.System.Data.DataColumn("PDesc_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_7)
            Me.columnPCode_7 = New Global.System.Data.DataColumn("PCode_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_7)
            Me.columnPCost_7 = New Global.System.Data.DataColumn("PCost_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_7)
            Me.columnPCount_8 = New Global.System.Data.DataColumn("PCount_8", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_8)
            Me.columnPDesc_8 = New Global.System.Data.DataColumn("PDesc_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_8)
            Me.columnPCode_8 = New Global.System.Data.DataColumn("PCode_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_8)
            Me.columnPCost_8 = New Global.System.Data.DataColumn("PCost_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_8)
            Me.columnPCount_9 = New Global.System.Data.DataColumn("PCount_9", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_9)
            Me.columnPDesc_9 = New Global.System.Data.DataColumn("PDesc_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_9)
            Me.columnPCode_9 = New Global.System.Data.DataColumn("PCode_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_9)
            Me.columnPCost_9 = New Global.System.Data.DataColumn("PCost_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_9)
            Me.columnPCount_10 = New Global.System.Data.DataColumn("PCount_10", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCount_10)
            Me.columnPDesc_10 = New Global.System.Data.DataColumn("PDesc_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDesc_10)
            Me.columnPCode_10 = New Global.System.Data.DataColumn("PCode_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCode_10)
            Me.columnPCost_10 = New Global.System.Data.DataColumn("PCost_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCost_10)
            Me.columnReportName = New Global.System.Data.DataColumn("ReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportName)
            Me.columnReturnDate = New Global.System.Data.DataColumn("ReturnDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReturnDate)
            Me.columnPCat_1 = New Global.System.Data.DataColumn("PCat_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_1)
            Me.columnPCat_2 = New Global.System.Data.DataColumn("PCat_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_2)
            Me.columnPCat_3 = New Global.System.Data.DataColumn("PCat_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_3)
            Me.columnPCat_4 = New Global.System.Data.DataColumn("PCat_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_4)
            Me.columnPCat_5 = New Global.System.Data.DataColumn("PCat_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_5)
            Me.columnPCat_6 = New Global.System.Data.DataColumn("PCat_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_6)
            Me.columnPCat_7 = New Global.System.Data.DataColumn("PCat_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_7)
            Me.columnPCat_8 = New Global.System.Data.DataColumn("PCat_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_8)
            Me.columnPCat_9 = New Global.System.Data.DataColumn("PCat_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_9)
            Me.columnPCat_10 = New Global.System.Data.DataColumn("PCat_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCat_10)
            Me.columnPNom_1 = New Global.System.Data.DataColumn("PNom_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_1)
            Me.columnPNom_2 = New Global.System.Data.DataColumn("PNom_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_2)
            Me.columnPNom_3 = New Global.System.Data.DataColumn("PNom_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_3)
            Me.columnPNom_4 = New Global.System.Data.DataColumn("PNom_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_4)
            Me.columnPNom_5 = New Global.System.Data.DataColumn("PNom_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_5)
            Me.columnPNom_6 = New Global.System.Data.DataColumn("PNom_6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_6)
            Me.columnPNom_7 = New Global.System.Data.DataColumn("PNom_7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_7)
            Me.columnPNom_8 = New Global.System.Data.DataColumn("PNom_8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_8)
            Me.columnPNom_9 = New Global.System.Data.DataColumn("PNom_9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_9)
            Me.columnPNom_10 = New Global.System.Data.DataColumn("PNom_10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPNom_10)
            Me.columnSCount_1 = New Global.System.Data.DataColumn("SCount_1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCount_1)
            Me.columnSDesc_1 = New Global.System.Data.DataColumn("SDesc_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDesc_1)
            Me.columnSCode_1 = New Global.System.Data.DataColumn("SCode_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCode_1)
            Me.columnSCost_1 = New Global.System.Data.DataColumn("SCost_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCost_1)
            Me.columnSCat_1 = New Global.System.Data.DataColumn("SCat_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCat_1)
            Me.columnSNom_1 = New Global.System.Data.DataColumn("SNom_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNom_1)
            Me.columnSCount_2 = New Global.System.Data.DataColumn("SCount_2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCount_2)
            Me.columnSDesc_2 = New Global.System.Data.DataColumn("SDesc_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDesc_2)
            Me.columnSCode_2 = New Global.System.Data.DataColumn("SCode_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCode_2)
            Me.columnSCost_2 = New Global.System.Data.DataColumn("SCost_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCost_2)
            Me.columnSCat_2 = New Global.System.Data.DataColumn("SCat_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCat_2)
            Me.columnSNom_2 = New Global.System.Data.DataColumn("SNom_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNom_2)
            Me.columnSCount_3 = New Global.System.Data.DataColumn("SCount_3", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCount_3)
            Me.columnSDesc_3 = New Global.System.Data.DataColumn("SDesc_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDesc_3)
            Me.columnSCode_3 = New Global.System.Data.DataColumn("SCode_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCode_3)
            Me.columnSCost_3 = New Global.System.Data.DataColumn("SCost_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCost_3)
            Me.columnSCat_3 = New Global.System.Data.DataColumn("SCat_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCat_3)
            Me.columnSNom_3 = New Global.System.Data.DataColumn("SNom_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNom_3)
            Me.columnSCount_4 = New Global.System.Data.DataColumn("SCount_4", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCount_4)
            Me.columnSDesc_4 = New Global.System.Data.DataColumn("SDesc_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDesc_4)
            Me.columnSCode_4 = New Global.System.Data.DataColumn("SCode_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCode_4)
            Me.columnSCost_4 = New Global.System.Data.DataColumn("SCost_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCost_4)
            Me.columnSCat_4 = New Global.System.Data.DataColumn("SCat_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCat_4)
            Me.columnSNom_4 = New Global.System.Data.DataColumn("SNom_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNom_4)
            Me.columnSCount_5 = New Global.System.Data.DataColumn("SCount_5", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCount_5)
            Me.columnSDesc_5 = New Global.System.Data.DataColumn("SDesc_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDesc_5)
            Me.columnSCode_5 = New Global.System.Data.DataColumn("SCode_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCode_5)
            Me.columnSCost_5 = New Global.System.Data.DataColumn("SCost_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCost_5)
            Me.columnSCat_5 = New Global.System.Data.DataColumn("SCat_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCat_5)
            Me.columnSNom_5 = New Global.System.Data.DataColumn("SNom_5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSNom_5)
            Me.columnInst_ID.MaxLength = 20
            Me.columnRetBy_Account_No.MaxLength = 40
            Me.columnRetBy_Company_Name.MaxLength = 80
            Me.columnRetBy_Add1.MaxLength = 80
            Me.columnRetBy_Add2.MaxLength = 80
            Me.columnRetBy_Add3.MaxLength = 80
            Me.columnRetBy_Add4.MaxLength = 80
            Me.columnRetBy_Site.MaxLength = 40
            Me.columnRetBy_Dept.MaxLength = 40
            Me.columnRetBy_Location.MaxLength = 40
            Me.columnRetBy_UserName.MaxLength = 40
            Me.columnRetBy_DeptHead.MaxLength = 40
            Me.columnRetBy_Fax.MaxLength = 30
            Me.columnRetBy_Tel.MaxLength = 30
            Me.columnRetBy_email.MaxLength = 40
            Me.columnCert_Account_No.MaxLength = 40
            Me.columnCert_Company_Name.MaxLength = 80
            Me.columnCert_Add1.MaxLength = 80
            Me.columnCert_Add2.MaxLength = 80
            Me.columnCert_Add3.MaxLength = 80
            Me.columnCert_Add4.MaxLength = 80
            Me.columnCert_Site.MaxLength = 40
            Me.columnCert_Dept.MaxLength = 40
            Me.columnCert_Location.MaxLength = 40
            Me.columnCert_UserName.MaxLength = 40
            Me.columnCert_DeptHead.MaxLength = 40
            Me.columnCert_Fax.MaxLength = 30
            Me.columnCert_Tel.MaxLength = 30
            Me.columnCert_email.MaxLength = 40
            Me.columnDispTo_Account_No.MaxLength = 40
            Me.columnDispTo_Company_Name.MaxLength = 80
            Me.columnDispTo_Add1.MaxLength = 80
            Me.columnDispTo_Add2.MaxLength = 80
            Me.columnDispTo_Add3.MaxLength = 80
            Me.columnDispTo_Add4.MaxLength = 80
            Me.columnDispTo_Site.MaxLength = 40
            Me.columnDispTo_Dept.MaxLength = 40
            Me.columnDispTo_Location.MaxLength = 40
            Me.columnDispTo_UserName.MaxLength = 40
            Me.columnDispTo_DeptHead.MaxLength = 40
            Me.columnDispTo_Fax.MaxLength = 30
            Me.columnDispTo_Tel.MaxLength = 30
            Me.columnDispTo_email.MaxLength = 40
            Me.columnCustMemo.MaxLength = 2147483647
            Me.columnJobMemo.MaxLength = 2147483647
            Me.columnQuoteMemo.MaxLength = 2147483647
            Me.columnQuote_No.MaxLength = 20
            Me.columnPDesc_1.MaxLength = 30
            Me.columnPCode_1.MaxLength = 15
            Me.columnPCost_1.MaxLength = 10
            Me.columnPDesc_2.MaxLength = 30
            Me.columnPCode_2.MaxLength = 15
            Me.columnPCost_2.MaxLength = 10
            Me.columnPDesc_3.MaxLength = 30
            Me.columnPCode_3.MaxLength = 15
            Me.columnPCost_3.MaxLength = 10
            Me.columnPDesc_4.MaxLength = 30
            Me.columnPCode_4.MaxLength = 15
            Me.columnPCost_4.MaxLength = 10
            Me.columnPDesc_5.MaxLength = 30
            Me.columnPCode_5.MaxLength = 15
            Me.columnPCost_5.MaxLength = 10
            Me.columnPDesc_6.MaxLength = 30
            Me.columnPCode_6.MaxLength = 15
            Me.columnPCost_6.MaxLength = 10
            Me.columnPDesc_7.MaxLength = 30
            Me.columnPCode_7.MaxLength = 15
            Me.columnPCost_7.MaxLength = 10
            Me.columnPDesc_8.MaxLength = 30
            Me.columnPCode_8.MaxLength = 15
            Me.columnPCost_8.MaxLength = 10
            Me.columnPDesc_9.MaxLength = 30
            Me.columnPCode_9.MaxLength = 15
            Me.columnPCost_9.MaxLength = 10
            Me.columnPDesc_10.MaxLength = 30
            Me.columnPCode_10.MaxLength = 15
            Me.columnPCost_10.MaxLength = 10
            Me.columnReportName.MaxLength = 80
            Me.columnPCat_1.MaxLength = 50
            Me.columnPCat_2.MaxLength = 50
            Me.columnPCat_3.MaxLength = 50
            Me.columnPCat_4.MaxLength = 50
            Me.columnPCat_5.MaxLength = 50
            Me.columnPCat_6.MaxLength = 50
            Me.columnPCat_7.MaxLength = 50
            Me.columnPCat_8.MaxLength = 50
            Me.columnPCat_9.MaxLength = 50
            Me.columnPCat_10.MaxLength = 50
            Me.columnPNom_1.MaxLength = 10
            Me.columnPNom_2.MaxLength = 10
            Me.columnPNom_3.MaxLength = 10
            Me.columnPNom_4.MaxLength = 10
            Me.columnPNom_5.MaxLength = 10
            Me.columnPNom_6.MaxLength = 10
            Me.columnPNom_7.MaxLength = 10
            Me.columnPNom_8.MaxLength = 10
            Me.columnPNom_9.MaxLength = 10
            Me.columnPNom_10.MaxLength = 10
            Me.columnSDesc_1.MaxLength = 100
            Me.columnSCode_1.MaxLength = 15
            Me.columnSCost_1.MaxLength = 10
            Me.columnSCat_1.MaxLength = 50
            Me.columnSNom_1.MaxLength = 10
            Me.columnSDesc_2.MaxLength = 100
            Me.columnSCode_2.MaxLength = 15
            Me.columnSCost_2.MaxLength = 10
            Me.columnSCat_2.MaxLength = 50
            Me.columnSNom_2.MaxLength = 10
            Me.columnSDesc_3.MaxLength = 100
            Me.columnSCode_3.MaxLength = 15
            Me.columnSCost_3.MaxLength = 10
            Me.columnSCat_3.MaxLength = 50
            Me.columnSNom_3.MaxLength = 10
            Me.columnSDesc_4.MaxLength = 100
            Me.columnSCode_4.MaxLength = 15
            Me.columnSCost_4.MaxLength = 10
            Me.columnSCat_4.MaxLength = 50
            Me.columnSNom_4.MaxLength = 10
            Me.columnSDesc_5.MaxLength = 100
            Me.columnSCode_5.MaxLength = 15
            Me.columnSCost_5.MaxLength = 10
            Me.columnSCat_5.MaxLength = 50
            Me.columnSNom_5.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Additional_DataRow(builder)
        End Function
        
    End Class
    
End Class
