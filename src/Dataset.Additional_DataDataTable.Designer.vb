Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Additional_DataDataTable
        Inherits Global.System.Data.TypedTableBase(Of Additional_DataRow)
        
        Private columnCal_Ref As Global.System.Data.DataColumn
        
        Private columnInst_ID As Global.System.Data.DataColumn
        
        Private columnRetBy_Account_No As Global.System.Data.DataColumn
        
        Private columnRetBy_Company_Name As Global.System.Data.DataColumn
        
        Private columnRetBy_Add1 As Global.System.Data.DataColumn
        
        Private columnRetBy_Add2 As Global.System.Data.DataColumn
        
        Private columnRetBy_Add3 As Global.System.Data.DataColumn
        
        Private columnRetBy_Add4 As Global.System.Data.DataColumn
        
        Private columnRetBy_Site As Global.System.Data.DataColumn
        
        Private columnRetBy_Dept As Global.System.Data.DataColumn
        
        Private columnRetBy_Location As Global.System.Data.DataColumn
        
        Private columnRetBy_UserName As Global.System.Data.DataColumn
        
        Private columnRetBy_DeptHead As Global.System.Data.DataColumn
        
        Private columnRetBy_Fax As Global.System.Data.DataColumn
        
        Private columnRetBy_Tel As Global.System.Data.DataColumn
        
        Private columnRetBy_email As Global.System.Data.DataColumn
        
        Private columnCert_Account_No As Global.System.Data.DataColumn
        
        Private columnCert_Company_Name As Global.System.Data.DataColumn
        
        Private columnCert_Add1 As Global.System.Data.DataColumn
        
        Private columnCert_Add2 As Global.System.Data.DataColumn
        
        Private columnCert_Add3 As Global.System.Data.DataColumn
        
        Private columnCert_Add4 As Global.System.Data.DataColumn
        
        Private columnCert_Site As Global.System.Data.DataColumn
        
        Private columnCert_Dept As Global.System.Data.DataColumn
        
        Private columnCert_Location As Global.System.Data.DataColumn
        
        Private columnCert_UserName As Global.System.Data.DataColumn
        
        Private columnCert_DeptHead As Global.System.Data.DataColumn
        
        Private columnCert_Fax As Global.System.Data.DataColumn
        
        Private columnCert_Tel As Global.System.Data.DataColumn
        
        Private columnCert_email As Global.System.Data.DataColumn
        
        Private columnDispTo_Account_No As Global.System.Data.DataColumn
        
        Private columnDispTo_Company_Name As Global.System.Data.DataColumn
        
        Private columnDispTo_Add1 As Global.System.Data.DataColumn
        
        Private columnDispTo_Add2 As Global.System.Data.DataColumn
        
        Private columnDispTo_Add3 As Global.System.Data.DataColumn
        
        Private columnDispTo_Add4 As Global.System.Data.DataColumn
        
        Private columnDispTo_Site As Global.System.Data.DataColumn
        
        Private columnDispTo_Dept As Global.System.Data.DataColumn
        
        Private columnDispTo_Location As Global.System.Data.DataColumn
        
        Private columnDispTo_UserName As Global.System.Data.DataColumn
        
        Private columnDispTo_DeptHead As Global.System.Data.DataColumn
        
        Private columnDispTo_Fax As Global.System.Data.DataColumn
        
        Private columnDispTo_Tel As Global.System.Data.DataColumn
        
        Private columnDispTo_email As Global.System.Data.DataColumn
        
        Private columnCustMemo As Global.System.Data.DataColumn
        
        Private columnJobMemo As Global.System.Data.DataColumn
        
        Private columnQuoteMemo As Global.System.Data.DataColumn
        
        Private columnQuote_No As Global.System.Data.DataColumn
        
        Private columnPCount_1 As Global.System.Data.DataColumn
        
        Private columnPDesc_1 As Global.System.Data.DataColumn
        
        Private columnPCode_1 As Global.System.Data.DataColumn
        
        Private columnPCost_1 As Global.System.Data.DataColumn
        
        Private columnPCount_2 As Global.System.Data.DataColumn
        
        Private columnPDesc_2 As Global.System.Data.DataColumn
        
        Private columnPCode_2 As Global.System.Data.DataColumn
        
        Private columnPCost_2 As Global.System.Data.DataColumn
        
        Private columnPCount_3 As Global.System.Data.DataColumn
        
        Private columnPDesc_3 As Global.System.Data.DataColumn
        
        Private columnPCode_3 As Global.System.Data.DataColumn
        
        Private columnPCost_3 As Global.System.Data.DataColumn
        
        Private columnPCount_4 As Global.System.Data.DataColumn
        
        Private columnPDesc_4 As Global.System.Data.DataColumn
        
        Private columnPCode_4 As Global.System.Data.DataColumn
        
        Private columnPCost_4 As Global.System.Data.DataColumn
        
        Private columnPCount_5 As Global.System.Data.DataColumn
        
        Private columnPDesc_5 As Global.System.Data.DataColumn
        
        Private columnPCode_5 As Global.System.Data.DataColumn
        
        Private columnPCost_5 As Global.System.Data.DataColumn
        
        Private columnPCount_6 As Global.System.Data.DataColumn
        
        Private columnPDesc_6 As Global.System.Data.DataColumn
        
        Private columnPCode_6 As Global.System.Data.DataColumn
        
        Private columnPCost_6 As Global.System.Data.DataColumn
        
        Private columnPCount_7 As Global.System.Data.DataColumn
        
        Private columnPDesc_7 As Global.System.Data.DataColumn
        
        Private columnPCode_7 As Global.System.Data.DataColumn
        
        Private columnPCost_7 As Global.System.Data.DataColumn
        
        Private columnPCount_8 As Global.System.Data.DataColumn
        
        Private columnPDesc_8 As Global.System.Data.DataColumn
        
        Private columnPCode_8 As Global.System.Data.DataColumn
        
        Private columnPCost_8 As Global.System.Data.DataColumn
        
        Private columnPCount_9 As Global.System.Data.DataColumn
        
        Private columnPDesc_9 As Global.System.Data.DataColumn
        
        Private columnPCode_9 As Global.System.Data.DataColumn
        
        Private columnPCost_9 As Global.System.Data.DataColumn
        
        Private columnPCount_10 As Global.System.Data.DataColumn
        
        Private columnPDesc_10 As Global.System.Data.DataColumn
        
        Private columnPCode_10 As Global.System.Data.DataColumn
        
        Private columnPCost_10 As Global.System.Data.DataColumn
        
        Private columnReportName As Global.System.Data.DataColumn
        
        Private columnReturnDate As Global.System.Data.DataColumn
        
        Private columnPCat_1 As Global.System.Data.DataColumn
        
        Private columnPCat_2 As Global.System.Data.DataColumn
        
        Private columnPCat_3 As Global.System.Data.DataColumn
        
        Private columnPCat_4 As Global.System.Data.DataColumn
        
        Private columnPCat_5 As Global.System.Data.DataColumn
        
        Private columnPCat_6 As Global.System.Data.DataColumn
        
        Private columnPCat_7 As Global.System.Data.DataColumn
        
        Private columnPCat_8 As Global.System.Data.DataColumn
        
        Private columnPCat_9 As Global.System.Data.DataColumn
        
        Private columnPCat_10 As Global.System.Data.DataColumn
        
        Private columnPNom_1 As Global.System.Data.DataColumn
        
        Private columnPNom_2 As Global.System.Data.DataColumn
        
        Private columnPNom_3 As Global.System.Data.DataColumn
        
        Private columnPNom_4 As Global.System.Data.DataColumn
        
        Private columnPNom_5 As Global.System.Data.DataColumn
        
        Private columnPNom_6 As Global.System.Data.DataColumn
        
        Private columnPNom_7 As Global.System.Data.DataColumn
        
        Private columnPNom_8 As Global.System.Data.DataColumn
        
        Private columnPNom_9 As Global.System.Data.DataColumn
        
        Private columnPNom_10 As Global.System.Data.DataColumn
        
        Private columnSCount_1 As Global.System.Data.DataColumn
        
        Private columnSDesc_1 As Global.System.Data.DataColumn
        
        Private columnSCode_1 As Global.System.Data.DataColumn
        
        Private columnSCost_1 As Global.System.Data.DataColumn
        
        Private columnSCat_1 As Global.System.Data.DataColumn
        
        Private columnSNom_1 As Global.System.Data.DataColumn
        
        Private columnSCount_2 As Global.System.Data.DataColumn
        
        Private columnSDesc_2 As Global.System.Data.DataColumn
        
        Private columnSCode_2 As Global.System.Data.DataColumn
        
        Private columnSCost_2 As Global.System.Data.DataColumn
        
        Private columnSCat_2 As Global.System.Data.DataColumn
        
        Private columnSNom_2 As Global.System.Data.DataColumn
        
        Private columnSCount_3 As Global.System.Data.DataColumn
        
        Private columnSDesc_3 As Global.System.Data.DataColumn
        
        Private columnSCode_3 As Global.System.Data.DataColumn
        
        Private columnSCost_3 As Global.System.Data.DataColumn
        
        Private columnSCat_3 As Global.System.Data.DataColumn
        
        Private columnSNom_3 As Global.System.Data.DataColumn
        
        Private columnSCount_4 As Global.System.Data.DataColumn
        
        Private columnSDesc_4 As Global.System.Data.DataColumn
        
        Private columnSCode_4 As Global.System.Data.DataColumn
        
        Private columnSCost_4 As Global.System.Data.DataColumn
        
        Private columnSCat_4 As Global.System.Data.DataColumn
        
        Private columnSNom_4 As Global.System.Data.DataColumn
        
        Private columnSCount_5 As Global.System.Data.DataColumn
        
        Private columnSDesc_5 As Global.System.Data.DataColumn
        
        Private columnSCode_5 As Global.System.Data.DataColumn
        
        Private columnSCost_5 As Global.System.Data.DataColumn
        
        Private columnSCat_5 As Global.System.Data.DataColumn
        
        Private columnSNom_5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Additional Data"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetBy_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetBy_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetBy_UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetBy_UserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetBy_DeptHeadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetBy_DeptHead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetBy_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetBy_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetBy_TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetBy_Tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RetBy_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetBy_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_Account_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Account_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_Company_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Company_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_Add1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Add1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_Add2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Add2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_Add3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Add3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_Add4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Add4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Site
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_DeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Dept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_UserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_DeptHeadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_DeptHead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_Tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cert_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCert_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_Account_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Account_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_Company_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Company_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_Add1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Add1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_Add2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Add2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_Add3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Add3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_Add4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Add4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_SiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Site
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_DeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Dept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Location
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_UserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_DeptHeadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_DeptHead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Fax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_Tel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispTo_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispTo_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JobMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuoteMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuoteMemo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Quote_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuote_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCount_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCount_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PDesc_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPDesc_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCode_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCode_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCost_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCost_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReportNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReturnDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReturnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PCat_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPCat_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PNom_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPNom_10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCount_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCount_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SDesc_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDesc_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCode_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCode_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCost_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCost_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCat_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCat_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SNom_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNom_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCount_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCount_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SDesc_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDesc_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCode_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCode_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCost_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCost_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCat_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCat_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SNom_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSNom_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCount_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCount_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SDesc_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSDesc_3
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Additional_DataRowDeleting As Additional_DataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Additional_DataRowDeleted As Additional_DataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAdditional_DataRow(ByVal row As Additional_DataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAdditional_DataRow( _
                    ByVal Cal_Ref As Short,  _
                    ByVal Inst_ID As String,  _
                    ByVal RetBy_Account_No As String,  _
                    ByVal RetBy_Company_Name As String,  _
                    ByVal RetBy_Add1 As String,  _
                    ByVal RetBy_Add2 As String,  _
                    ByVal RetBy_Add3 As String,  _
                    ByVal RetBy_Add4 As String,  _
                    ByVal RetBy_Site As String,  _
                    ByVal RetBy_Dept As String,  _
                    ByVal RetBy_Location As String,  _
                    ByVal RetBy_UserName As String,  _
                    ByVal RetBy_DeptHead As String,  _
                    ByVal RetBy_Fax As String,  _
                    ByVal RetBy_Tel As String,  _
                    ByVal RetBy_email As String,  _
                    ByVal Cert_Account_No As String,  _
                    ByVal Cert_Company_Name As String,  _
                    ByVal Cert_Add1 As String,  _
                    ByVal Cert_Add2 As String,  _
                    ByVal Cert_Add3 As String,  _
                    ByVal Cert_Add4 As String,  _
                    ByVal Cert_Site As String,  _
                    ByVal Cert_Dept As String,  _
                    ByVal Cert_Location As String,  _
                    ByVal Cert_UserName As String,  _
                    ByVal Cert_DeptHead As String,  _
                    ByVal Cert_Fax As String,  _
                    ByVal Cert_Tel As String,  _
                    ByVal Cert_email As String,  _
                    ByVal DispTo_Account_No As String,  _
                    ByVal DispTo_Company_Name As String,  _
                    ByVal DispTo_Add1 As String,  _
                    ByVal DispTo_Add2 As String,  _
                    ByVal DispTo_Add3 As String,  _
                    ByVal DispTo_Add4 As String,  _
                    ByVal DispTo_Site As String,  _
                    ByVal DispTo_Dept As String,  _
                    ByVal DispTo_Location As String,  _
                    ByVal DispTo_UserName As String,  _
                    ByVal DispTo_DeptHead As String,  _
                    ByVal DispTo_Fax As String,  _
                    ByVal DispTo_Tel As String,  _
                    ByVal DispTo_email As String,  _
                    ByVal CustMemo As String,  _
                    ByVal JobMemo As String,  _
                    ByVal QuoteMemo As String,  _
                    ByVal Quote_No As String,  _
                    ByVal PCount_1 As Short,  _
                    ByVal PDesc_1 As String,  _
                    ByVal PCode_1 As String,  _
                    ByVal PCost_1 As String,  _
                    ByVal PCount_2 As Short,  _
                    ByVal PDesc_2 As String,  _
                    ByVal PCode_2 As String,  _
                    ByVal PCost_2 As String,  _
                    ByVal PCount_3 As Short,  _
                    ByVal PDesc_3 As String,  _
                    ByVal PCode_3 As String,  _
                    ByVal PCost_3 As String,  _
                    ByVal PCount_4 As Short,  _
                    ByVal PDesc_4 As String,  _
                    ByVal PCode_4 As String,  _
                    ByVal PCost_4 As String,  _
                    ByVal PCount_5 As Short,  _
                    ByVal PDesc_5 As String,  _
                    ByVal PCode_5 As String,  _
                    ByVal PCost_5 As String,  _
                    ByVal PCount_6 As Short,  _
                    ByVal PDesc_6 As String,  _
                    ByVal PCode_6 As String,  _
                    ByVal PCost_6 As String,  _
                    ByVal PCount_7 As Short,  _
                    ByVal PDesc_7 As String,  _
                    ByVal PCode_7 As String,  _
                    ByVal PCost_7 As String,  _
                    ByVal PCount_8 As Short,  _
                    ByVal PDesc_8 As String,  _
                    ByVal PCode_8 As String,  _
                    ByVal PCost_8 As String,  _
                    ByVal PCount_9 As Short,  _
                    ByVal PDesc_9 As String,  _
                    ByVal PCode_9 As String,  _
                    ByVal PCost_9 As String,  _
                    ByVal PCount_10 As Short,  _
                    ByVal PDesc_10 As String,  _
                    ByVal PCode_10 As String,  _
                    ByVal PCost_10 As String,  _
                    ByVal ReportName As String,  _
                    ByVal ReturnDate As Date,  _
                    ByVal PCat_1 As String,  _
                    ByVal PCat_2 As String,  _
                    ByVal PCat_3 As String,  _
                    ByVal PCat_4 As String,  _
                    ByVal PCat_5 As String,  _
                    ByVal PCat_6 As String,  _
                    ByVal PCat_7 As String,  _
                    ByVal PCat_8 As String,  _
                    ByVal PCat_9 As String,  _
                    ByVal PCat_10 As String,  _
                    ByVal PNom_1 As String,  _
                    ByVal PNom_2 As String,  _
                    ByVal PNom_3 As String,  _
                    ByVal PNom_4 As String,  _
                    ByVal PNom_5 As String,  _
                    ByVal PNom_6 As String,  _
                    ByVal PNom_7 As String,  _
                    ByVal PNom_8 As String,  _
                    ByVal PNom_9 As String,  _
                    ByVal PNom_10 As String,  _
                    ByVal SCount_1 As Short,  _
                    ByVal SDesc_1 As String,  _
                    ByVal SCode_1 As String,  _
                    ByVal SCost_1 As String,  _
                    ByVal SCat_1 As String,  _
                    ByVal SNom_1 As String,  _
                    ByVal SCount_2 As Short,  _
                    ByVal SDesc_2 As String,  _
                    ByVal SCode_2 As String,  _
                    ByVal SCost_2 As String,  _
                    ByVal SCat_2 As String,  _
                    ByVal SNom_2 As String,  _
                    ByVal SCount_3 As Short,  _
                    ByVal SDesc_3 As String,  _
                    ByVal SCode_3 As String,  _
                    ByVal SCost_3 As String,  _
                    ByVal SCat_3 As String,  _
                    ByVal SNom_3 As String,  _
                    ByVal SCount_4 As Short,  _
                    ByVal SDesc_4 As String,  _
                    ByVal SCode_4 As String,  _
                    ByVal SCost_4 As String,  _
                    ByVal SCat_4 As String,  _
                    ByVal SNom_4 As String,  _
                    ByVal SCount_5 As Short,  _
                    ByVal SDesc_5 As String,  _
                    ByVal SCode_5 As String,  _
                    ByVal SCost_5 As String,  _
                    ByVal SCat_5 As String,  _
                    ByVal SNom_5 As String) As Additional_DataRow
            Dim rowAdditional_DataRow As Additional_DataRow = CType(Me.NewRow,Additional_DataRow)
            Dim columnValuesArray() As Object = New Object() {Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_UserName, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_Company_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, Cert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, DispTo_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, DispTo_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_DeptHead, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PCount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5, PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDesc_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, PCode_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate, PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_10, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCode_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode_5, SCost_5, SCat_5, SNom_5}
            rowAdditional_DataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdditional_DataRow)
            Return rowAdditional_DataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Additional_DataDataTable = CType(MyBase.Clone,Additional_DataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Additional_DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCal_Ref = MyBase.Columns("Cal_Ref")
            Me.columnInst_ID = MyBase.Columns("Inst_ID")
            Me.columnRetBy_Account_No = MyBase.Columns("RetBy_Account_No")
            Me.columnRetBy_Company_Name = MyBase.Columns("RetBy_Company_Name")
            Me.columnRetBy_Add1 = MyBase.Columns("RetBy_Add1")
            Me.columnRetBy_Add2 = MyBase.Columns("RetBy_Add2")
            Me.columnRetBy_Add3 = MyBase.Columns("RetBy_Add3")
            Me.columnRetBy_Add4 = MyBase.Columns("RetBy_Add4")
            Me.columnRetBy_Site = MyBase.Columns("RetBy_Site")
            Me.columnRetBy_Dept = MyBase.Columns("RetBy_Dept")
            Me.columnRetBy_Location = MyBase.Columns("RetBy_Location")
            Me.columnRetBy_UserName = MyBase.Columns("RetBy_UserName")
            Me.columnRetBy_DeptHead = MyBase.Columns("RetBy_DeptHead")
            Me.columnRetBy_Fax = MyBase.Columns("RetBy_Fax")
            Me.columnRetBy_Tel = MyBase.Columns("RetBy_Tel")
            Me.columnRetBy_email = MyBase.Columns("RetBy_email")
            Me.columnCert_Account_No = MyBase.Columns("Cert_Account_No")
            Me.columnCert_Company_Name = MyBase.Columns("Cert_Company_Name")
            Me.columnCert_Add1 = MyBase.Columns("Cert_Add1")
            Me.columnCert_Add2 = MyBase.Columns("Cert_Add2")
            Me.columnCert_Add3 = MyBase.Columns("Cert_Add3")
            Me.columnCert_Add4 = MyBase.Columns("Cert_Add4")
            Me.columnCert_Site = MyBase.Columns("Cert_Site")
            Me.columnCert_Dept = MyBase.Columns("Cert_Dept")
            Me.columnCert_Location = MyBase.Columns("Cert_Location")
            Me.columnCert_UserName = MyBase.Columns("Cert_UserName")
            Me.columnCert_DeptHead = MyBase.Columns("Cert_DeptHead")
            Me.columnCert_Fax = MyBase.Columns("Cert_Fax")
            Me.columnCert_Tel = MyBase.Columns("Cert_Tel")
            Me.columnCert_email = MyBase.Columns("Cert_email")
            Me.columnDispTo_Account_No = MyBase.Columns("DispTo_Account_No")
            Me.columnDispTo_Company_Name = MyBase.Columns("DispTo_Company_Name")
            Me.columnDispTo_Add1 = MyBase.Columns("DispTo_Add1")
            Me.columnDispTo_Add2 = MyBase.Columns("DispTo_Add2")
            Me.columnDispTo_Add3 = MyBase.Columns("DispTo_Add3")
            Me.columnDispTo_Add4 = MyBase.Columns("DispTo_Add4")
            Me.columnDispTo_Site = MyBase.Columns("DispTo_Site")
            Me.columnDispTo_Dept = MyBase.Columns("DispTo_Dept")
            Me.columnDispTo_Location = MyBase.Columns("DispTo_Location")
            Me.columnDispTo_UserName = MyBase.Columns("DispTo_UserName")
            Me.columnDispTo_DeptHead = MyBase.Columns("DispTo_DeptHead")
            Me.columnDispTo_Fax = MyBase.Columns("DispTo_Fax")
            Me.columnDispTo_Tel = MyBase.Columns("DispTo_Tel")
            Me.columnDispTo_email = MyBase.Columns("DispTo_email")
            Me.columnCustMemo = MyBase.Columns("CustMemo")
            Me.columnJobMemo = MyBase.Columns("JobMemo")
            Me.columnQuoteMemo = MyBase.Columns("QuoteMemo")
            Me.columnQuote_No = MyBase.Columns("Quote_No")
            Me.columnPCount_1 = MyBase.Columns("PCount_1")
            Me.columnPDesc_1 = MyBase.Columns("PDesc_1")
            Me.columnPCode_1 = MyBase.Columns("PCode_1")
            Me.columnPCost_1 = MyBase.Columns("PCost_1")
            Me.columnPCount_2 = MyBase.Columns("PCount_2")
            Me.columnPDesc_2 = MyBase.Columns("PDesc_2")
            Me.columnPCode_2 = MyBase.Columns("PCode_2")
            Me.columnPCost_2 = MyBase.Columns("PCost_2")
            Me.columnPCount_3 = MyBase.Columns("PCount_3")
            Me.columnPDesc_3 = MyBase.Columns("PDesc_3")
            Me.columnPCode_3 = MyBase.Columns("PCode_3")
            Me.columnPCost_3 = MyBase.Columns("PCost_3")
            Me.columnPCount_4 = MyBase.Columns("PCount_4")
            Me.columnPDesc_4 = MyBase.Columns("PDesc_4")
            Me.columnPCode_4 = MyBase.Columns("PCode_4")
            Me.columnPCost_4 = MyBase.Columns("PCost_4")
            Me.columnPCount_5 = MyBase.Columns("PCount_5")
            Me.columnPDesc_5 = MyBase.Columns("PDesc_5")
            Me.columnPCode_5 = MyBase.Columns("PCode_5")
            Me.columnPCost_5 = MyBase.Columns("PCost_5")
            Me.columnPCount_6 = MyBase.Columns("PCount_6")
            Me.columnPDesc_6 = MyBase.Columns("PDesc_6")
            Me.columnPCode_6 = MyBase.Columns("PCode_6")
            Me.columnPCost_6 = MyBase.Columns("PCost_6")
            Me.columnPCount_7 = MyBase.Columns("PCount_7")
            Me.columnPDesc_7 = MyBase.Columns("PDesc_7")
            Me.columnPCode_7 = MyBase.Columns("PCode_7")
            Me.columnPCost_7 = MyBase.Columns("PCost_7")
            Me.columnPCount_8 = MyBase.Columns("PCount_8")
            Me.columnPDesc_8 = MyBase.Columns("PDesc_8")
            Me.columnPCode_8 = MyBase.Columns("PCode_8")
            Me.columnPCost_8 = MyBase.Columns("PCost_8")
            Me.columnPCount_9 = MyBase.Columns("PCount_9")
            Me.columnPDesc_9 = MyBase.Columns("PDesc_9")
            Me.columnPCode_9 = MyBase.Columns("PCode_9")
            Me.columnPCost_9 = MyBase.Columns("PCost_9")
            Me.columnPCount_10 = MyBase.Columns("PCount_10")
            Me.columnPDesc_10 = MyBase.Columns("PDesc_10")
            Me.columnPCode_10 = MyBase.Columns("PCode_10")
            Me.columnPCost_10 = MyBase.Columns("PCost_10")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnReturnDate = MyBase.Columns("ReturnDate")
            Me.columnPCat_1 = MyBase.Columns("PCat_1")
            Me.columnPCat_2 = MyBase.Columns("PCat_2")
            Me.columnPCat_3 = MyBase.Columns("PCat_3")
            Me.columnPCat_4 = MyBase.Columns("PCat_4")
            Me.columnPCat_5 = MyBase.Columns("PCat_5")
            Me.columnPCat_6 = MyBase.Columns("PCat_6")
            Me.columnPCat_7 = MyBase.Columns("PCat_7")
            Me.columnPCat_8 = MyBase.Columns("PCat_8")
            Me.columnPCat_9 = MyBase.Columns("PCat_9")
            Me.columnPCat_10 = MyBase.Columns("PCat_10")
            Me.columnPNom_1 = MyBase.Columns("PNom_1")
            Me.columnPNom_2 = MyBase.Columns("PNom_2")
            Me.columnPNom_3 = MyBase.Columns("PNom_3")
            Me.columnPNom_4 = MyBase.Columns("PNom_4")
            Me.columnPNom_5 = MyBase.Columns("PNom_5")
            Me.columnPNom_6 = MyBase.Columns("PNom_6")
            Me.columnPNom_7 = MyBase.Columns("PNom_7")
            Me.columnPNom_8 = MyBase.Columns("PNom_8")
            Me.columnPNom_9 = MyBase.Columns("PNom_9")
            Me.columnPNom_10 = MyBase.Columns("PNom_10")
            Me.columnSCount_1 = MyBase.Columns("SCount_1")
            Me.columnSDesc_1 = MyBase.Columns("SDesc_1")
            Me.columnSCode_1 = MyBase.Columns("SCode_1")
            Me.columnSCost_1 = MyBase.Columns("SCost_1")
            Me.columnSCat_1 = MyBase.Columns("SCat_1")
            Me.columnSNom_1 = MyBase.Columns("SNom_1")
            Me.columnSCount_2 = MyBase.Columns("SCount_2")
            Me.columnSDesc_2 = MyBase.Columns("SDesc_2")
            Me.columnSCode_2 = MyBase.Columns("SCode_2")
            Me.columnSCost_2 = MyBase.Columns("SCost_2")
            Me.columnSCat_2 = MyBase.Columns("SCat_2")
            Me.columnSNom_2 = MyBase.Columns("SNom_2")
            Me.columnSCount_3 = MyBase.Columns("SCount_3")
            Me.columnSDesc_3 = MyBase.Columns("SDesc_3")
            Me.columnSCode_3 = MyBase.Columns("SCode_3")
            Me.columnSCost_3 = MyBase.Columns("SCost_3")
            Me.columnSCat_3 = MyBase.Columns("SCat_3")
            Me.columnSNom_3 = MyBase.Columns("SNom_3")
            Me.columnSCount_4 = MyBase.Columns("SCount_4")
            Me.columnSDesc_4 = MyBase.Columns("SDesc_4")
            Me.columnSCode_4 = MyBase.Columns("SCode_4")
            Me.columnSCost_4 = MyBase.Columns("SCost_4")
            Me.columnSCat_4 = MyBase.Columns("SCat_4")
            Me.columnSNom_4 = MyBase.Columns("SNom_4")
            Me.columnSCount_5 = MyBase.Columns("SCount_5")
            Me.columnSDesc_5 = MyBase.Columns("SDesc_5")
            Me.columnSCode_5 = MyBase.Columns("SCode_5")
            Me.columnSCost_5 = MyBase.Columns("SCost_5")
            Me.columnSCat_5 = MyBase.Columns("SCat_5")
            Me.columnSNom_5 = MyBase.Columns("SNom_5")
        End Sub
        
    End Class
    
End Class
