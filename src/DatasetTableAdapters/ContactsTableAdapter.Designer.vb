Namespace DatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ContactsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Contacts"
            tableMapping.ColumnMappings.Add("Account_No", "Account_No")
            tableMapping.ColumnMappings.Add("Company_Name", "Company_Name")
            tableMapping.ColumnMappings.Add("Add1", "Add1")
            tableMapping.ColumnMappings.Add("Add2", "Add2")
            tableMapping.ColumnMappings.Add("Add3", "Add3")
            tableMapping.ColumnMappings.Add("Add4", "Add4")
            tableMapping.ColumnMappings.Add("County", "County")
            tableMapping.ColumnMappings.Add("Postcode", "Postcode")
            tableMapping.ColumnMappings.Add("Country", "Country")
            tableMapping.ColumnMappings.Add("Tel", "Tel")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Calibration Contract no", "Calibration Contract no")
            tableMapping.ColumnMappings.Add("Last_Updated", "Last_Updated")
            tableMapping.ColumnMappings.Add("Good,bad,new", "Good,bad,new")
            tableMapping.ColumnMappings.Add("ISO", "ISO")
            tableMapping.ColumnMappings.Add("NAMAS", "NAMAS")
            tableMapping.ColumnMappings.Add("MechLab", "MechLab")
            tableMapping.ColumnMappings.Add("DCLFLAb", "DCLFLAb")
            tableMapping.ColumnMappings.Add("PresLab", "PresLab")
            tableMapping.ColumnMappings.Add("RFLab", "RFLab")
            tableMapping.ColumnMappings.Add("CompanyType", "CompanyType")
            tableMapping.ColumnMappings.Add("Discount", "Discount")
            tableMapping.ColumnMappings.Add("UserName", "UserName")
            tableMapping.ColumnMappings.Add("Job Func 1", "Job Func 1")
            tableMapping.ColumnMappings.Add("Ext 1", "Ext 1")
            tableMapping.ColumnMappings.Add("FAX 1", "FAX 1")
            tableMapping.ColumnMappings.Add("EMAIL 1", "EMAIL 1")
            tableMapping.ColumnMappings.Add("Last Contact 1", "Last Contact 1")
            tableMapping.ColumnMappings.Add("Contact Name 2", "Contact Name 2")
            tableMapping.ColumnMappings.Add("Job Func 2", "Job Func 2")
            tableMapping.ColumnMappings.Add("Ext 2", "Ext 2")
            tableMapping.ColumnMappings.Add("FAX 2", "FAX 2")
            tableMapping.ColumnMappings.Add("EMAIL 2", "EMAIL 2")
            tableMapping.ColumnMappings.Add("Contact Name 3", "Contact Name 3")
            tableMapping.ColumnMappings.Add("Job Func 3", "Job Func 3")
            tableMapping.ColumnMappings.Add("Ext 3", "Ext 3")
            tableMapping.ColumnMappings.Add("FAX 3", "FAX 3")
            tableMapping.ColumnMappings.Add("EMAIL 3", "EMAIL 3")
            tableMapping.ColumnMappings.Add("Last Contact 3", "Last Contact 3")
            tableMapping.ColumnMappings.Add("Contact Name 4", "Contact Name 4")
            tableMapping.ColumnMappings.Add("Job Func 4", "Job Func 4")
            tableMapping.ColumnMappings.Add("Ext 4", "Ext 4")
            tableMapping.ColumnMappings.Add("FAX 4", "FAX 4")
            tableMapping.ColumnMappings.Add("EMAIL 4", "EMAIL 4")
            tableMapping.ColumnMappings.Add("Last Contact 4", "Last Contact 4")
            tableMapping.ColumnMappings.Add("Product Desc 1", "Product Desc 1")
            tableMapping.ColumnMappings.Add("Product Date 1", "Product Date 1")
            tableMapping.ColumnMappings.Add("Product Status 1", "Product Status 1")
            tableMapping.ColumnMappings.Add("Comments 1", "Comments 1")
            tableMapping.ColumnMappings.Add("Serial no1", "Serial no1")
            tableMapping.ColumnMappings.Add("Product Desc 2", "Product Desc 2")
            tableMapping.ColumnMappings.Add("Product Date 2", "Product Date 2")
            tableMapping.ColumnMappings.Add("Product Status 2", "Product Status 2")
            tableMapping.ColumnMappings.Add("Comments 2", "Comments 2")
            tableMapping.ColumnMappings.Add("Serial no2", "Serial no2")
            tableMapping.ColumnMappings.Add("Product Desc 3", "Product Desc 3")
            tableMapping.ColumnMappings.Add("Product Date 3", "Product Date 3")
            tableMapping.ColumnMappings.Add("Product Status 3", "Product Status 3")
            tableMapping.ColumnMappings.Add("Comments 3", "Comments 3")
            tableMapping.ColumnMappings.Add("Serial no3", "Serial no3")
            tableMapping.ColumnMappings.Add("Product Desc 4", "Product Desc 4")
            tableMapping.ColumnMappings.Add("Product Date 4", "Product Date 4")
            tableMapping.ColumnMappings.Add("Product Status 4", "Product Status 4")
            tableMapping.ColumnMappings.Add("Comments 4", "Comments 4")
            tableMapping.ColumnMappings.Add("Serial no4", "Serial no4")
            tableMapping.ColumnMappings.Add("Product Desc 5", "Product Desc 5")
            tableMapping.ColumnMappings.Add("Product Date 5", "Product Date 5")
            tableMapping.ColumnMappings.Add("Product Status 5", "Product Status 5")
            tableMapping.ColumnMappings.Add("Comments 5", "Comments 5")
            tableMapping.ColumnMappings.Add("Serial no5", "Serial no5")
            tableMapping.ColumnMappings.Add("Product Desc 6", "Product Desc 6")
            tableMapping.ColumnMappings.Add("Product Date 6", "Product Date 6")
            tableMapping.ColumnMappings.Add("Product Status 6", "Product Status 6")
            tableMapping.ColumnMappings.Add("Comments 6", "Comments 6")
            tableMapping.ColumnMappings.Add("Serial no6", "Serial no6")
            tableMapping.ColumnMappings.Add("Product Desc 7", "Product Desc 7")
            tableMapping.ColumnMappings.Add("Product Status 7", "Product Status 7")
            tableMapping.ColumnMappings.Add("Comments 7", "Comments 7")
            tableMapping.ColumnMappings.Add("Product Desc 8", "Product Desc 8")
            tableMapping.ColumnMappings.Add("Product Status 8", "Product Status 8")
            tableMapping.ColumnMappings.Add("Comments 8", "Comments 8")
            tableMapping.ColumnMappings.Add("Product Desc 9", "Product Desc 9")
            tableMapping.ColumnMappings.Add("Product Status 9", "Product Status 9")
            tableMapping.ColumnMappings.Add("Comments 9", "Comments 9")
            tableMapping.ColumnMappings.Add("Product Desc 10", "Product Desc 10")
            tableMapping.ColumnMappings.Add("Product Status 10", "Product Status 10")
            tableMapping.ColumnMappings.Add("Comments 10", "Comments 10")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("Recontact Date", "Recontact Date")
            tableMapping.ColumnMappings.Add("Do not include in mail shot", "Do not include in mail shot")
            tableMapping.ColumnMappings.Add("Reason For ReContact", "Reason For ReContact")
            tableMapping.ColumnMappings.Add("Site", "Site")
            tableMapping.ColumnMappings.Add("DeptHead", "DeptHead")
            tableMapping.ColumnMappings.Add("Dept", "Dept")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("Recall_Include", "Recall_Include")
            tableMapping.ColumnMappings.Add("Recall_Collate", "Recall_Collate")
            tableMapping.ColumnMappings.Add("Collect Region", "Collect Region")
            tableMapping.ColumnMappings.Add("Collect Date", "Collect Date")
            tableMapping.ColumnMappings.Add("Mailshot", "Mailshot")
            tableMapping.ColumnMappings.Add("Carriage Type", "Carriage Type")
            tableMapping.ColumnMappings.Add("Contract", "Contract")
            tableMapping.ColumnMappings.Add("Inv_Account_No", "Inv_Account_No")
            tableMapping.ColumnMappings.Add("Inv_Contact_Name", "Inv_Contact_Name")
            tableMapping.ColumnMappings.Add("Inv_Company_Name", "Inv_Company_Name")
            tableMapping.ColumnMappings.Add("Inv_Add1", "Inv_Add1")
            tableMapping.ColumnMappings.Add("Inv_Add2", "Inv_Add2")
            tableMapping.ColumnMappings.Add("Inv_Add3", "Inv_Add3")
            tableMapping.ColumnMappings.Add("Inv_Add4", "Inv_Add4")
            tableMapping.ColumnMappings.Add("Inv_County", "Inv_County")
            tableMapping.ColumnMappings.Add("Inv_Postcode", "Inv_Postcode")
            tableMapping.ColumnMappings.Add("Inv_Country", "Inv_Country")
            tableMapping.ColumnMappings.Add("Inv_Tel", "Inv_Tel")
            tableMapping.ColumnMappings.Add("Inv_Fax", "Inv_Fax")
            tableMapping.ColumnMappings.Add("Inv_Email", "Inv_Email")
            tableMapping.ColumnMappings.Add("Exclude", "Exclude")
            tableMapping.ColumnMappings.Add("Date_Created", "Date_Created")
            tableMapping.ColumnMappings.Add("Number of employees", "Number of employees")
            tableMapping.ColumnMappings.Add("Lab number", "Lab number")
            tableMapping.ColumnMappings.Add("Last Contact 2", "Last Contact 2")
            tableMapping.ColumnMappings.Add("Product Date 7", "Product Date 7")
            tableMapping.ColumnMappings.Add("Product Date 8", "Product Date 8")
            tableMapping.ColumnMappings.Add("Product Date 9", "Product Date 9")
            tableMapping.ColumnMappings.Add("Product Date 10", "Product Date 10")
            tableMapping.ColumnMappings.Add("Collect Frequency", "Collect Frequency")
            tableMapping.ColumnMappings.Add("Collect Cost", "Collect Cost")
            tableMapping.ColumnMappings.Add("Support Type", "Support Type")
            tableMapping.ColumnMappings.Add("Carriage Cost", "Carriage Cost")
            tableMapping.ColumnMappings.Add("VAT Rate", "VAT Rate")
            tableMapping.ColumnMappings.Add("Last_Update_SQL", "Last_Update_SQL")
            tableMapping.ColumnMappings.Add("Default_Currency", "Default_Currency")
            tableMapping.ColumnMappings.Add("CreditHold", "CreditHold")
            tableMapping.ColumnMappings.Add("Problem", "Problem")
            tableMapping.ColumnMappings.Add("Mailshot_Ref", "Mailshot_Ref")
            tableMapping.ColumnMappings.Add("Mailshot_Log", "Mailshot_Log")
            tableMapping.ColumnMappings.Add("Mailshot_Date", "Mailshot_Date")
            tableMapping.ColumnMappings.Add("Disc_5_Qty_3", "Disc_5_Qty_3")
            tableMapping.ColumnMappings.Add("Disc_5_Qty_2", "Disc_5_Qty_2")
            tableMapping.ColumnMappings.Add("Disc_5_Qty_1", "Disc_5_Qty_1")
            tableMapping.ColumnMappings.Add("Disc_5_Stock", "Disc_5_Stock")
            tableMapping.ColumnMappings.Add("Disc_4_Qty_3", "Disc_4_Qty_3")
            tableMapping.ColumnMappings.Add("Disc_4_Qty_2", "Disc_4_Qty_2")
            tableMapping.ColumnMappings.Add("Disc_4_Qty_1", "Disc_4_Qty_1")
            tableMapping.ColumnMappings.Add("Created_By", "Created_By")
            tableMapping.ColumnMappings.Add("Disc_1_Stock", "Disc_1_Stock")
            tableMapping.ColumnMappings.Add("Disc_1_Qty_1", "Disc_1_Qty_1")
            tableMapping.ColumnMappings.Add("Disc_1_Qty_2", "Disc_1_Qty_2")
            tableMapping.ColumnMappings.Add("Disc_1_Qty_3", "Disc_1_Qty_3")
            tableMapping.ColumnMappings.Add("Disc_2_Stock", "Disc_2_Stock")
            tableMapping.ColumnMappings.Add("Disc_2_Qty_1", "Disc_2_Qty_1")
            tableMapping.ColumnMappings.Add("Disc_2_Qty_2", "Disc_2_Qty_2")
            tableMapping.ColumnMappings.Add("Disc_2_Qty_3", "Disc_2_Qty_3")
            tableMapping.ColumnMappings.Add("Disc_3_Stock", "Disc_3_Stock")
            tableMapping.ColumnMappings.Add("Disc_3_Qty_1", "Disc_3_Qty_1")
            tableMapping.ColumnMappings.Add("Disc_3_Qty_2", "Disc_3_Qty_2")
            tableMapping.ColumnMappings.Add("Disc_3_Qty_3", "Disc_3_Qty_3")
            tableMapping.ColumnMappings.Add("Disc_4_Stock", "Disc_4_Stock")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DatabaseConnection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Account_No, Company_Name, Add1, Add2, Add3, Add4, County, Postcode, Cou"& _ 
                "ntry, Tel, Fax, Email, [Calibration Contract no], Date_Created, Last_Updated, ["& _ 
                "Number of employees], [Good,bad,new], ISO, NAMAS, [Lab number], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         MechLab, DCLFLAb, "& _ 
                "PresLab, RFLab, CompanyType, Discount, UserName, [Job Func 1], [Ext 1], [FAX 1], "& _ 
                "[EMAIL 1], [Last Contact 1], [Contact Name 2], [Job Func 2], [Ext 2], [FAX 2], ["& _ 
                "EMAIL 2], [Last Contact 2], [Contact Name 3], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [Job Fun"& _ 
                "c 3], [Ext 3], [FAX 3], [EMAIL 3], [Last Contact 3], [Contact Name 4], [Job Func "& _ 
                "4], [Ext 4], [FAX 4], [EMAIL 4], [Last Contact 4], [Product Desc 1], [Product Dat"& _ 
                "e 1], [Product Status 1], [Comments 1], [Serial no1], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [Product Desc"& _ 
                " 2], [Product Date 2], [Product Status 2], [Comments 2], [Serial no2], [Product D"& _ 
                "esc 3], [Product Date 3], [Product Status 3], [Comments 3], [Serial no3], [Produc"& _ 
                "t Desc 4], [Product Date 4], [Product Status 4], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [Comments 4], [Serial no4]"& _ 
                ", [Product Desc 5], [Product Date 5], [Product Status 5], [Comments 5], [Serial n"& _ 
                "o5], [Product Desc 6], [Product Date 6], [Product Status 6], [Comments 6], [Seria"& _ 
                "l no6], [Product Desc 7], [Product Date 7], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [Product Status 7], "& _ 
                "[Comments 7], [Product Desc 8], [Product Date 8], [Product Status 8], [Comments 8"& _ 
                "], [Product Desc 9], [Product Date 9], [Product Status 9], [Comments 9], [Produc"& _ 
                "t Desc 10], [Product Date 10], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [Product Status 10], [Comments 1"& _ 
                "0], Notes, [Recontact Date], [Do not include in mail shot], [Reason For ReContact"& _ 
                "], Site, DeptHead, Dept, Location, Recall_Include, Recall_Collate, [Collect Regio"& _ 
                "n], [Collect Frequency], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         [Collect Date], [Collect Cost], [Suppo"& _ 
                "rt Type], Mailshot, [Carriage Type], [Carriage Cost], [VAT Rate], Contract, Inv_A"& _ 
                "ccount_No, Inv_Contact_Name, Inv_Company_Name, Inv_Add1, Inv_Add2, Inv_Add3, Inv_"& _ 
                "Add4, Inv_County, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Inv_Postcode, Inv_Country, Inv_Tel, Inv_Fax, Inv_Email,"& _ 
                " Exclude, Last_Update_SQL, Default_Currency, CreditHold, Problem, Mailshot_Ref, M"& _ 
                "ailshot_Log, Mailshot_Date, Disc_5_Qty_3, Disc_5_Qty_2, Disc_5_Qty_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"           "& _ 
                "              Disc_5_Stock, Disc_4_Qty_3, Disc_4_Qty_2, Disc_4_Qty_1, Created_By, Disc_1_S"& _ 
                "tock, Disc_1_Qty_1, Disc_1_Qty_2, Disc_1_Qty_3, Disc_2_Stock, Disc_2_Qty_1, Disc_"& _ 
                "2_Qty_2, Disc_2_Qty_3, Disc_3_Stock, Disc_3_Qty_1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Disc"& _ 
                "_3_Qty_2, Disc_3_Qty_3, Disc_4_Stock"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Contacts"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE       Contacts"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Account_No = @NewAcct, Last_Update_SQ"& _ 
                "L = @timenow"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Company_Name = @CompanyName) AND (Add1 = @Com"& _ 
                "panyAddress1) AND (Add2 = @CompanyAddress2) AND (Add3 = @CompanyAddress3) AND (Ad"& _ 
                "d4 = @CompanyAddress4)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewAcct", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@timenow", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Last_Update_SQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress4", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE       Contacts"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Account_No = @NewAcct,  Last_Update_SQL = @time"& _ 
                "now"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Company_Name = @CompanyName) AND (Add1 = @CompanyAddr"& _ 
                "ess1)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewAcct", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@timenow", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Last_Update_SQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE       Contacts"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Account_No = @NewAcct,  Last_Update_SQL = @time"& _ 
                "now"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Company_Name = @CompanyName) AND (Add1 = @CompanyAddr"& _ 
                "ess1) AND (Add2 = @CompanyAddress2)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewAcct", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@timenow", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Last_Update_SQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "UPDATE       Contacts"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Account_No = @NewAcct,  Last_Update_SQL = @time"& _ 
                "now"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Company_Name = @CompanyName) AND (Add1 = @CompanyAddr"& _ 
                "ess1) AND (Add2 = @CompanyAddress2) AND (Add3 = @CompanyAddress3)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewAcct", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@timenow", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Last_Update_SQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyAddress3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Add3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "UPDATE       Contacts"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Account_No = @NewAcct, Last_Update_SQL = @time"& _ 
                "now"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Company_Name = @CompanyName)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NewAcct", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@timenow", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Last_Update_SQL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Account_No, Add1, Add2, Add3, Add4, [Calibration Contract no], [Carriage C"& _ 
                "ost], [Carriage Type], [Collect Cost], [Collect Date], [Collect Frequency], [Coll"& _ 
                "ect Region], [Comments 1], [Comments 10], [Comments 2], [Comments 3], [Comments "& _ 
                "4], [Comments 5], [Comments 6], [Comments 7], [Comments 8], [Comments 9], Compan"& _ 
                "yType, Company_Name, [Contact Name 2], [Contact Name 3], [Contact Name 4], Contr"& _ 
                "act, Country, County, Created_By, CreditHold, DCLFLAb, Date_Created, Default_Curr"& _ 
                "ency, Dept, DeptHead, Disc_1_Qty_1, Disc_1_Qty_2, Disc_1_Qty_3, Disc_1_Stock, Di"& _ 
                "sc_2_Qty_1, Disc_2_Qty_2, Disc_2_Qty_3, Disc_2_Stock, Disc_3_Qty_1, Disc_3_Qty_2"& _ 
                ", Disc_3_Qty_3, Disc_3_Stock, Disc_4_Qty_1, Disc_4_Qty_2, Disc_4_Qty_3, Disc_4_St"& _ 
                "ock, Disc_5_Qty_1, Disc_5_Qty_2, Disc_5_Qty_3, Disc_5_Stock, Discount, [Do not in"& _ 
                "clude in mail shot], [EMAIL 1], [EMAIL 2], [EMAIL 3], [EMAIL 4], Email, Exclude,"& _ 
                " [Ext 1], [Ext 2], [Ext 3], [Ext 4], [FAX 1], [FAX 2], [FAX 3], [FAX 4], Fax, [Go"& _ 
                "od,bad,new], ISO, Inv_Account_No, Inv_Add1, Inv_Add2, Inv_Add3, Inv_Add4, Inv_Co"& _ 
                "mpany_Name, Inv_Contact_Name, Inv_Country, Inv_County, Inv_Email, Inv_Fax, Inv_Po"& _ 
                "stcode, Inv_Tel, [Job Func 1], [Job Func 2], [Job Func 3], [Job Func 4], [Lab num"& _ 
                "ber], [Last Contact 1], [Last Contact 2], [Last Contact 3], [Last Contact 4], Las"& _ 
                "t_Update_SQL, Last_Updated, Location, Mailshot, Mailshot_Date, Mailshot_Log, Mail"& _ 
                "shot_Ref, MechLab, NAMAS, Notes, [Number of employees], Postcode, PresLab, Probl"& _ 
                "em, [Product Date 1], [Product Date 10], [Product Date 2], [Product Date 3], [Pro"& _ 
                "duct Date 4], [Product Date 5], [Product Date 6], [Product Date 7], [Product Date"& _ 
                " 8], [Product Date 9], [Product Desc 1], [Product Desc 10], [Product Desc 2], [Pr"& _ 
                "oduct Desc 3], [Product Desc 4], [Product Desc 5], [Product Desc 6], [Product Des"& _ 
                "c 7], [Product Desc 8], [Product Desc 9], [Product Status 1], [Product Status 10]"& _ 
                ", [Product Status 2], [Product Status 3], [Product Status 4], [Product Status 5],"& _ 
                " [Product Status 6], [Product Status 7], [Product Status 8], [Product Status 9], "& _ 
                "RFLab, [Reason For ReContact], Recall_Collate, Recall_Include, [Recontact Date], "& _ 
                "[Serial no1], [Serial no2], [Serial no3], [Serial no4], [Serial no5], [Serial no6"& _ 
                "], Site, [Support Type], Tel, UserName, [VAT Rate] FROM Contacts WHERE (Account_No = @AcctNo)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Account_No, Add1, Add2, Add3, Add4, [Calibration Contract no], [Carriage C"& _ 
                "ost], [Carriage Type], [Collect Cost], [Collect Date], [Collect Frequency], [Coll"& _ 
                "ect Region], [Comments 1], [Comments 10], [Comments 2], [Comments 3], [Comments "& _ 
                "4], [Comments 5], [Comments 6], [Comments 7], [Comments 8], [Comments 9], Compan"& _ 
                "yType, Company_Name, [Contact Name 2], [Contact Name 3], [Contact Name 4], Contr"& _ 
                "act, Country, County, Created_By, CreditHold, DCLFLAb, Date_Created, Default_Curr"& _ 
                "ency, Dept, DeptHead, Disc_1_Qty_1, Disc_1_Qty_2, Disc_1_Qty_3, Disc_1_Stock, Di"& _ 
                "sc_2_Qty_1, Disc_2_Qty_2, Disc_2_Qty_3, Disc_2_Stock, Disc_3_Qty_1, Disc_3_Qty_2"& _ 
                ", Disc_3_Qty_3, Disc_3_Stock, Disc_4_Qty_1, Disc_4_Qty_2, Disc_4_Qty_3, Disc_4_St"& _ 
                "ock, Disc_5_Qty_1, Disc_5_Qty_2, Disc_5_Qty_3, Disc_5_Stock, Discount, [Do not in"& _ 
                "clude in mail shot], [EMAIL 1], [EMAIL 2], [EMAIL 3], [EMAIL 4], Email, Exclude,"& _ 
                " [Ext 1], [Ext 2], [Ext 3], [Ext 4], [FAX 1], [FAX 2], [FAX 3], [FAX 4], Fax, [Go"& _ 
                "od,bad,new], ISO, Inv_Account_No, Inv_Add1, Inv_Add2, Inv_Add3, Inv_Add4, Inv_Co"& _ 
                "mpany_Name, Inv_Contact_Name, Inv_Country, Inv_County, Inv_Email, Inv_Fax, Inv_Po"& _ 
                "stcode, Inv_Tel, [Job Func 1], [Job Func 2], [Job Func 3], [Job Func 4], [Lab num"& _ 
                "ber], [Last Contact 1], [Last Contact 2], [Last Contact 3], [Last Contact 4], Las"& _ 
                "t_Update_SQL, Last_Updated, Location, Mailshot, Mailshot_Date, Mailshot_Log, Mail"& _ 
                "shot_Ref, MechLab, NAMAS, Notes, [Number of employees], Postcode, PresLab, Probl"& _ 
                "em, [Product Date 1], [Product Date 10], [Product Date 2], [Product Date 3], [Pro"& _ 
                "duct Date 4], [Product Date 5], [Product Date 6], [Product Date 7], [Product Date"& _ 
                " 8], [Product Date 9], [Product Desc 1], [Product Desc 10], [Product Desc 2], [Pr"& _ 
                "oduct Desc 3], [Product Desc 4], [Product Desc 5], [Product Desc 6], [Product Des"& _ 
                "c 7], [Product Desc 8], [Product Desc 9], [Product Status 1], [Product Status 10]"& _ 
                ", [Product Status 2], [Product Status 3], [Product Status 4], [Product Status 5],"& _ 
                " [Product Status 6], [Product Status 7], [Product Status 8], [Product Status 9], "& _ 
                "RFLab, [Reason For ReContact], Recall_Collate, Recall_Include, [Recontact Date], "& _ 
                "[Serial no1], [Serial no2], [Serial no3], [Serial no4], [Serial no5], [Serial no6"& _ 
                "], Site, [Support Type], Tel, UserName, [VAT Rate] FROM Contacts WHERE (Account_No = '') OR (Account_No IS NULL)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Dataset.ContactsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Dataset.ContactsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Dataset.ContactsDataTable = New Dataset.ContactsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAcctNo(ByVal dataTable As Dataset.ContactsDataTable, ByVal AcctNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (AcctNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcctNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByAcctNo(ByVal AcctNo As String) As Dataset.ContactsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (AcctNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcctNo,String)
            End If
            Dim dataTable As Dataset.ContactsDataTable = New Dataset.ContactsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByEmptyAccount(ByVal dataTable As Dataset.ContactsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy11() As Dataset.ContactsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As Dataset.ContactsDataTable = New Dataset.ContactsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CreateAcctNo(ByVal NewAcct As String, ByVal timenow As Global.System.Nullable(Of Date), ByVal CompanyName As String, ByVal CompanyAddress1 As String, ByVal CompanyAddress2 As String, ByVal CompanyAddress3 As String, ByVal CompanyAddress4 As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (NewAcct Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NewAcct,String)
            End If
            If (timenow.HasValue = true) Then
                command.Parameters(1).Value = CType(timenow.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (CompanyAddress1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(CompanyAddress1,String)
            End If
            If (CompanyAddress2 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(CompanyAddress2,String)
            End If
            If (CompanyAddress3 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(CompanyAddress3,String)
            End If
            If (CompanyAddress4 Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(CompanyAddress4,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CreateAcctNo1Field(ByVal NewAcct As String, ByVal timenow As Global.System.Nullable(Of Date), ByVal CompanyName As String, ByVal CompanyAddress1 As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            If (NewAcct Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NewAcct,String)
            End If
            If (timenow.HasValue = true) Then
                command.Parameters(1).Value = CType(timenow.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (CompanyAddress1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(CompanyAddress1,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CreateAcctNo2Fields(ByVal NewAcct As String, ByVal timenow As Global.System.Nullable(Of Date), ByVal CompanyName As String, ByVal CompanyAddress1 As String, ByVal CompanyAddress2 As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            If (NewAcct Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NewAcct,String)
            End If
            If (timenow.HasValue = true) Then
                command.Parameters(1).Value = CType(timenow.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (CompanyAddress1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(CompanyAddress1,String)
            End If
            If (CompanyAddress2 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(CompanyAddress2,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CreateAcctNo3Fields(ByVal NewAcct As String, ByVal timenow As Global.System.Nullable(Of Date), ByVal CompanyName As String, ByVal CompanyAddress1 As String, ByVal CompanyAddress2 As String, ByVal CompanyAddress3 As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            If (NewAcct Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NewAcct,String)
            End If
            If (timenow.HasValue = true) Then
                command.Parameters(1).Value = CType(timenow.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CompanyName,String)
            End If
            If (CompanyAddress1 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(CompanyAddress1,String)
            End If
            If (CompanyAddress2 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(CompanyAddress2,String)
            End If
            If (CompanyAddress3 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(CompanyAddress3,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function CreateAcctNoCompNameOnly(ByVal NewAcct As String, ByVal timenow As Global.System.Nullable(Of Date), ByVal CompanyName As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            If (NewAcct Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(NewAcct,String)
            End If
            If (timenow.HasValue = true) Then
                command.Parameters(1).Value = CType(timenow.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(CompanyName,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
