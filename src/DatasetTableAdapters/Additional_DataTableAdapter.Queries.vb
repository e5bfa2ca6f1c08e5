Option Strict Off
Option Explicit On

Namespace DatasetTableAdapters
    
    Partial Public Class Additional_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Builds the 28 commands this adapter runs against the Additional Data table. Slots 0 to
        ''' 12 read rows and slots 13 to 27 change account numbers or whole party blocks. The slot
        ''' number identifies each query. This method only creates commands and parameters and runs
        ''' nothing against the database. Once it returns, every slot from 0 to 27 holds a command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In VB, (27) is the upper index, not the length, so this array holds 28 commands
            ' numbered 0 to 27. A new command needs this bound raised first, or assigning slot 28
            ' throws IndexOutOfRangeException. Any slot left unassigned stays Nothing.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(27) {}
            ' Slot 0 is the only command given no parameters, so reading Parameters(0) on it
            ' throws an index error rather than returning a parameter. The twelve Fill methods
            ' below each reach one of slots 1 to 12 by a fixed index. Moving a command to another
            ' slot therefore means changing the CommandCollection index in the method that reads
            ' it, or that method runs a query whose parameter count differs from what it writes.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Every command below is bound to this same connection object. The connection string
            ' it carries therefore decides which database all 28 queries read and write.
            Me._commandCollection(0).Connection = Me.Connection
            ' Slots 0 to 12 all use this exact column list in this order, so every read returns
            ' rows of the same shape. Changing one list without the others gives reads that
            ' disagree. The text is split at fixed widths, often inside a column name, as with
            ' "RetBy_" and "Add2". The pieces are joined with no separator, so an edit must not
            ' add a space or quote at a break. The square brackets around Additional Data are
            ' required because the table name contains a space.
            Me._commandCollection(0).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"
            ' Slot 0 has no WHERE clause and no parameters, so it returns every row in the table,
            ' limited only by the table's size.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Slot 1 is the command FillByCert_CompanyName gives the adapter, and that method
            ' writes indexes 0 to 3 of its Parameters. The four Add calls below must therefore
            ' keep creating exactly four parameters in this order, or the method's writes land on
            ' the wrong name or run past the end of the collection.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Slot 1 finds certificate rows by company name plus the first three address lines.
            ' The ChrW(13) and ChrW(10) pair only puts WHERE on a new line, and SQL Server reads
            ' it as whitespace. Cert_Add4 is never compared, so rows that differ only in the
            ' fourth line all match. A row whose Add2 or Add3 is NULL never matches here, though
            ' slot 2, which ignores those lines, can still return it.
            Me._commandCollection(1).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Cert_Company_Name = @CompanyN"& _ 
                "ame) AND (Cert_Add1 = @CustomerAdd1) AND (Cert_Add2 = @CustomerAdd2) AND (Cert_A"& _ 
                "dd3 = @CustomerAdd3)"
            ' In a Text command SqlClient binds parameters by name. The order of the Add calls
            ' below does not change the SQL; it only fixes each parameter's index in the
            ' Parameters collection.
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Every parameter starts with Value Nothing. Running a command while a value is still
            ' Nothing fails with a "parameter was not supplied" error. DBNull.Value instead sends
            ' NULL, which under the default ANSI_NULLS setting equals nothing, so no rows come
            ' back. Size 80 makes SqlClient cut a longer string to 80 characters before sending
            ' it, so an overlong search name is compared in its cut form. The = comparison also
            ' ignores trailing spaces, so "ABC " and "ABC" match.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This is index 1 of slot 1. FillByCert_CompanyName writes its CustomerAdd1 argument
            ' to Parameters(1). If this line swapped places with the next one, the first address
            ' line would be sent as @CustomerAdd2 and compared against Cert_Add2, and a correct
            ' address would find nothing.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 2 receives the CustomerAdd2 argument and is compared against Cert_Add2.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 3 is the last of slot 1's four parameters. FillByCert_CompanyName sets indexes
            ' 0 to 3, which is all of them, so no parameter is left with Value Nothing when Fill
            ' runs.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 2 is read by FillByCert_CompanyName1Field, which sets only indexes 0 and 1. Its
            ' parameter list must therefore stay at exactly two entries.
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Slot 2 relaxes the match to company name and Add1 only. For each party the slots run
            ' four fields, two, three, one (here 1, 2, 3, 4), not in order of narrowing. Stepping
            ' from the strictest certificate read to the loosest therefore means slots 1, 3, 2, 4.
            Me._commandCollection(2).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Cert_Company_Name = @CompanyN"& _ 
                "ame) AND (Cert_Add1 = @CustomerAdd1)"
            ' Text is already the default CommandType for a new SqlCommand. Setting it changes
            ' nothing at run time, but every slot states it the same way.
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Each command gets its own new parameter objects, even where the names repeat. A
            ' value set on one slot therefore never carries over to another slot that uses the
            ' same name.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1 of slot 2. It holds the Add1 search value and, with index 0, is every
            ' parameter this command has, so the two writes in FillByCert_CompanyName1Field leave
            ' none unset.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 3 is read by FillByCert_CompanyName2Fields. Its three parameters sit at indexes
            ' 0, 1 and 2 in the order company name, Add1, Add2, and that method writes them by
            ' those positions.
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3 matches company name, Add1 and Add2. It returns every row slot 1 would return
            ' for the same values, plus rows whose Add3 differs or is NULL.
            Me._commandCollection(3).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Cert_Company_Name = @CompanyN"& _ 
                "ame) AND (Cert_Add1 = @CustomerAdd1) AND (Cert_Add2 = @CustomerAdd2)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 2 is the last parameter of slot 3. With it, slot 3 needs exactly the three
            ' values FillByCert_CompanyName2Fields supplies.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 4 is read by FillByCert_CompanyNameOnly, which writes only Parameters(0).
            ' Adding a second parameter here would leave it unset and make that method's Fill
            ' fail.
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Slot 4 matches on certificate company name alone, so every address held under that
            ' name comes back.
            Me._commandCollection(4).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Cert_Company_Name = @CompanyN"& _ 
                "ame)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' Slot 4 takes a single parameter. Because trailing spaces are ignored, an empty
            ' string matches rows whose certificate company name is empty or only spaces. It never
            ' matches rows where the name is NULL.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 5 is read by FillByDispToCompany. Its four parameters use the same names and
            ' positions as slot 1, so that method writes indexes 0 to 3 exactly as the certificate
            ' method does.
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Slots 5 to 8 repeat the filters of slots 1 to 4 against the DispTo columns. The
            ' parameter names match those of the certificate queries, so only the WHERE text and
            ' each SourceColumn show which party a query reads.
            Me._commandCollection(5).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (DispTo_Company_Name = @Compa"& _ 
                "nyName) AND (DispTo_Add1 = @CustomerAdd1) AND (DispTo_Add2 = @CustomerAdd2) AND "& _ 
                "(DispTo_Add3 = @CustomerAdd3)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            ' SourceColumn names a DispTo column here. It is used only when a DataRow supplies the
            ' value and has no effect on a value set directly.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1 of slot 5 is compared against DispTo_Add1 in the WHERE text, even though its
            ' name reads CustomerAdd1 as in the certificate slots.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 6 is read by FillByDispToCompany1Field. It has two parameters, at indexes 0 and
            ' 1.
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Slot 6 matches only the DispTo company name and Add1, so rows with any Add2 or Add3
            ' match.
            Me._commandCollection(6).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (DispTo_Company_Name = @Compa"& _ 
                "nyName) AND (DispTo_Add1 = @CustomerAdd1)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 7 is read by FillByDispToCompany2Fields. It has three parameters, at indexes 0
            ' to 2.
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Slot 7 matches the DispTo company name, Add1 and Add2. Add3 and Add4 are not
            ' compared.
            Me._commandCollection(7).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (DispTo_Company_Name = @Compa"& _ 
                "nyName) AND (DispTo_Add1 = @CustomerAdd1) AND (DispTo_Add2 = @CustomerAdd2)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 8 is read by FillByDispToCompanyNameOnly. It has one parameter, at index 0.
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Slot 8 matches on the DispTo company name alone, making it the widest DispTo read.
            Me._commandCollection(8).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (DispTo_Company_Name = @Compa"& _ 
                "nyName)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 9 is read by FillByRetBy_CompanyName. It has four parameters in the same
            ' positions as slots 1 and 5.
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Slots 9 to 12 apply the same four filters against the RetBy columns, again in the
            ' order four fields, two, three, one.
            Me._commandCollection(9).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (RetBy_Company_Name = @Compa"& _ 
                "nyName) AND (RetBy_Add1 = @CustomerAdd1) AND (RetBy_Add2 = @CustomerAdd2) AND (R"& _ 
                "etBy_Add3 = @CustomerAdd3)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            ' From here to slot 12 the SourceColumn values name RetBy columns. The parameter names
            ' and their indexes are unchanged from slots 1 to 4, so only the WHERE text decides
            ' that these reads search the RetBy party.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 10 is read by FillByRetBy_CompanyName1Field and takes two parameters.
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Slot 10 matches the RetBy company name and Add1 only.
            Me._commandCollection(10).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (RetBy_Company_Name = @Compa"& _ 
                "nyName) AND (RetBy_Add1 = @CustomerAdd1)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 11 is read by FillByRetBy_CompanyName2Fields and takes three parameters.
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Slot 11 matches the RetBy company name, Add1 and Add2.
            Me._commandCollection(11).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (RetBy_Company_Name = @Compa"& _ 
                "nyName) AND (RetBy_Add1 = @CustomerAdd1) AND (RetBy_Add2 = @CustomerAdd2)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 12 is read by FillByRetBy_CompanyNameOnly and takes one parameter.
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Slot 12 matches on the RetBy company name alone, at any address.
            Me._commandCollection(12).CommandText = "SELECT Cal_Ref, Inst_ID, RetBy_Account_No, RetBy_Company_Name, RetBy_Add1, RetBy_"& _ 
                "Add2, RetBy_Add3, RetBy_Add4, RetBy_Site, RetBy_Dept, RetBy_Location, RetBy_User"& _ 
                "Name, RetBy_DeptHead, RetBy_Fax, RetBy_Tel, RetBy_email, Cert_Account_No, Cert_C"& _ 
                "ompany_Name, Cert_Add1, Cert_Add2, Cert_Add3, Cert_Add4, Cert_Site, Cert_Dept, C"& _ 
                "ert_Location, Cert_UserName, Cert_DeptHead, Cert_Fax, Cert_Tel, Cert_email, Disp"& _ 
                "To_Account_No, DispTo_Company_Name, DispTo_Add1, DispTo_Add2, DispTo_Add3, Disp"& _ 
                "To_Add4, DispTo_Site, DispTo_Dept, DispTo_Location, DispTo_UserName, DispTo_Dept"& _ 
                "Head, DispTo_Fax, DispTo_Tel, DispTo_email, CustMemo, JobMemo, QuoteMemo, Quote_"& _ 
                "No, PCount_1, PDesc_1, PCode_1, PCost_1, PCount_2, PDesc_2, PCode_2, PCost_2, PC"& _ 
                "ount_3, PDesc_3, PCode_3, PCost_3, PCount_4, PDesc_4, PCode_4, PCost_4, PCount_5"& _ 
                ", PDesc_5, PCode_5, PCost_5, PCount_6, PDesc_6, PCode_6, PCost_6, PCount_7, PDes"& _ 
                "c_7, PCode_7, PCost_7, PCount_8, PDesc_8, PCode_8, PCost_8, PCount_9, PDesc_9, P"& _ 
                "Code_9, PCost_9, PCount_10, PDesc_10, PCode_10, PCost_10, ReportName, ReturnDate"& _ 
                ", PCat_1, PCat_2, PCat_3, PCat_4, PCat_5, PCat_6, PCat_7, PCat_8, PCat_9, PCat_1"& _ 
                "0, PNom_1, PNom_2, PNom_3, PNom_4, PNom_5, PNom_6, PNom_7, PNom_8, PNom_9, PNom_"& _ 
                "10, SCount_1, SDesc_1, SCode_1, SCost_1, SCat_1, SNom_1, SCount_2, SDesc_2, SCod"& _ 
                "e_2, SCost_2, SCat_2, SNom_2, SCount_3, SDesc_3, SCode_3, SCost_3, SCat_3, SNom_"& _ 
                "3, SCount_4, SDesc_4, SCode_4, SCost_4, SCat_4, SNom_4, SCount_5, SDesc_5, SCode"& _ 
                "_5, SCost_5, SCat_5, SNom_5 FROM dbo.[Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (RetBy_Company_Name = @Compa"& _ 
                "nyName)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slots 13 to 27 hold UPDATE statements. Run through ExecuteNonQuery, each returns the
            ' number of rows it changed. Because these filters match on name and address rather
            ' than on a key, that count can be zero, one or many for a single call.
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            ' Slot 13 writes one account number into every certificate row whose company name and
            ' first three address lines match, not into a single job. With five past jobs at one
            ' address, all five change. Here the table name has no dbo prefix, while the reads
            ' name dbo, so SQL Server resolves it through the login's default schema first. An
            ' UPDATE that matches nothing changes no row and raises no error.
            Me._commandCollection(13).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Cert_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "      (Cert_Company_Name = @CompanyName) AND (Cert_Add1 = @CustomerAdd1) AND (Cert_Ad"& _ 
                "d2 = @CustomerAdd2) AND (Cert_Add3 = @CustomerAdd3)"
            ' Unlike the reads, every update adds @AcctNo first. In all fifteen update slots index
            ' 0 is therefore the value being written, and the search values start at index 1.
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            ' @AcctNo is limited to 40 characters in every update. A longer account number is cut
            ' to 40 characters before it reaches the server, and SqlClient raises no error for the
            ' cut.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The match parameters read the Original row version, while @AcctNo reads Current.
            ' This only matters when a DataRow supplies the values: an edited row is then still
            ' found by the name and address it was loaded with. A value set directly on the
            ' parameter ignores SourceVersion.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' In slot 13 @CompanyName sits at index 1, not 0 as in slot 1, because @AcctNo comes
            ' first. Code that fills these by position must shift each search value up by one.
            ' Example: company name at 1, Add1 at 2, Add2 at 3, Add3 at 4.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 14 has three parameters: @AcctNo at 0, @CompanyName at 1 and @CustomerAdd1 at
            ' 2.
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            ' Slot 14 sets the certificate account number on every row that shares the company
            ' name and Add1, whatever Add2 to Add4 hold.
            Me._commandCollection(14).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Cert_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "      (Cert_Company_Name = @CompanyName) AND (Cert_Add1 = @CustomerAdd1)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 15 has four parameters: @AcctNo at 0, then the company name, Add1 and Add2 at
            ' indexes 1 to 3.
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            ' Slot 15 matches company name, Add1 and Add2, so rows that differ only in Add3 or
            ' Add4 receive the same number.
            Me._commandCollection(15).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Cert_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "      (Cert_Company_Name = @CompanyName) AND (Cert_Add1 = @CustomerAdd1) AND (Cert_Ad"& _ 
                "d2 = @CustomerAdd2)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 16 has only two parameters, @AcctNo at 0 and @CompanyName at 1. This makes it
            ' the simplest update to call and also the one that reaches the most rows.
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            ' Slot 16 rewrites the certificate account number on every row with that company name,
            ' across all addresses. Two branches of one company at different addresses end up with
            ' the same number. It is the widest of the certificate updates.
            Me._commandCollection(16).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Cert_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "      (Cert_Company_Name = @CompanyName)"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 17 takes eight parameters in this order: @AcctNo 0, @CompanyName 1, @Add1 to
            ' @Add4 at 2 to 5, @CalRef 6 and @InstID 7. Every one needs a value before the command
            ' runs.
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            ' Slot 17 replaces the whole certificate block (account number, company name and all
            ' four address lines) on the rows with the given Cal_Ref and Inst_ID. All six values
            ' are always written, so a line meant to stay as it is must be passed with its current
            ' value. A parameter left as Nothing makes the call fail before any row changes. If
            ' the Cal_Ref and Inst_ID pair occurs on more than one row, every row carrying it is
            ' changed.
            Me._commandCollection(17).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Cert_Account_No = @AcctNo, Cert"& _ 
                "_Company_Name = @CompanyName, Cert_Add1 = @Add1, Cert_Add2 = @Add2, Cert_Add3 ="& _ 
                "@Add3, Cert_Add4 = @Add4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        Cal_Ref = @CalRef and Inst_ID = @InstID"
            ' Between the SET list and the key filter, @Add3 is written with no space after the
            ' equals sign. SQL Server parses "=@Add3" the same as "= @Add3".
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Here @CompanyName is the new value to store and reads Current. In slots 13 to 16 the
            ' same name is the search value and reads Original. The parameter name alone does not
            ' tell which role it plays.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Add1 to @Add4 are names that only the block updates use. Each holds the new value
            ' stored into the certificate address line of the same number, not a search value.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Add4 is written here although no read or update filter in this method compares Add4.
            ' Slots 17, 18 and 23 are the only commands built here that set any Add4 column.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add4", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "Cert_Add4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Cal_Ref is sent as SmallInt, so only -32768 to 32767 fit, and a larger value fails
            ' when the command runs. It reads the Original row version, so a row whose key was
            ' edited in memory is still found by the key it was loaded with.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalRef", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "Cal_Ref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Inst_ID is limited to 20 characters. A longer value is cut to 20 before sending, so
            ' it can match a row whose Inst_ID equals those first 20 characters.
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "Inst_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 18 builds the same eight parameters in the same order as slot 17, so a caller
            ' can fill both by the same indexes. Only the SourceColumn names and the columns in
            ' the SET list differ.
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            ' Slot 18 performs the same full replacement for the DispTo block, keyed by Cal_Ref
            ' and Inst_ID. The certificate and RetBy columns of the matched rows are left as they
            ' are.
            Me._commandCollection(18).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                DispTo_Account_No = @AcctNo, D"& _ 
                "ispTo_Company_Name = @CompanyName, DispTo_Add1 = @Add1, DispTo_Add2 = @Add2, Dis"& _ 
                "pTo_Add3 =@Add3, DispTo_Add4 = @Add4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        Cal_Ref = @CalRef and Inst_ID = @InstID"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            ' For slot 18 every SourceColumn from @AcctNo to @Add4 names a DispTo column. A
            ' DataRow-driven call therefore copies the row's DispTo values, not its certificate
            ' values.
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add4", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @CalRef and @InstID read the Original row version, as in slot 17, so a row is found
            ' by the key it was loaded with.
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalRef", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "Cal_Ref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "Inst_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 19 has five parameters: @AcctNo at 0 and the DispTo company name and Add1 to
            ' Add3 at 1 to 4, mirroring slot 13.
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            ' Slots 19 to 22 set the DispTo account number by name and address. They use the same
            ' four filters, in the same order, as slots 13 to 16. A row whose DispTo Add2 or Add3
            ' is NULL is not reached by this strictest form.
            Me._commandCollection(19).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                DispTo_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (DispTo_Company_Name = @CompanyName) AND (DispTo_Add1 = @CustomerAdd1) AND (D"& _ 
                "ispTo_Add2 = @CustomerAdd2) AND (DispTo_Add3 = @CustomerAdd3)"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            ' @AcctNo writes DispTo_Account_No here, while the same name in slot 13 writes
            ' Cert_Account_No. The name alone does not show which column a call changes.
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 20 has three parameters: @AcctNo, then the DispTo company name and Add1.
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            ' Slot 20 updates every row sharing the DispTo company name and Add1.
            Me._commandCollection(20).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                DispTo_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (DispTo_Company_Name = @CompanyName) AND (DispTo_Add1 = @CustomerAdd1)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 21 has four parameters: @AcctNo, then the DispTo company name, Add1 and Add2.
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            ' Slot 21 matches the DispTo company name, Add1 and Add2. Add3 and Add4 may differ.
            Me._commandCollection(21).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                DispTo_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (DispTo_Company_Name = @CompanyName) AND (DispTo_Add1 = @CustomerAdd1) AND ("& _ 
                "DispTo_Add2 = @CustomerAdd2)"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(21).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 22 has two parameters, @AcctNo and the DispTo company name. It changes the
            ' DispTo account number on every row with that name.
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            ' Slot 22 updates every row with that DispTo company name, at any address.
            Me._commandCollection(22).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                DispTo_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       (DispTo_Company_Name = @CompanyName)"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "DispTo_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 23 repeats the eight-parameter layout of slots 17 and 18 for the RetBy block:
            ' new values at indexes 0 to 5, and the Cal_Ref and Inst_ID key at 6 and 7.
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            ' Slot 23 replaces the RetBy block keyed by Cal_Ref and Inst_ID. Slots 17, 18 and 23
            ' are the only commands that change a company name or address line; every other update
            ' changes an account number only.
            Me._commandCollection(23).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                RetBy_Account_No = @AcctNo, Ret"& _ 
                "By_Company_Name = @CompanyName, RetBy_Add1 = @Add1, RetBy_Add2 = @Add2, RetBy_Ad"& _ 
                "d3 =@Add3, RetBy_Add4 = @Add4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        Cal_Ref = @CalRef and Inst_ID = @InstID"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            ' From here the SourceColumns name RetBy columns, so a DataRow-driven call takes the
            ' new values from the row's RetBy fields.
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Add4", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The key parameters in slots 17, 18 and 23 all point at the same Cal_Ref and Inst_ID
            ' columns. For one row, the three block updates reach the same row or rows, each
            ' changing a different party.
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CalRef", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "Cal_Ref", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "Inst_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 24 has five parameters, @AcctNo and then the RetBy company name and Add1 to
            ' Add3, in the same positions as slots 13 and 19.
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            ' Slots 24 to 27 set the RetBy account number by name and address. The spaces inside
            ' the parentheses are ignored by SQL Server and do not change the match.
            Me._commandCollection(24).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                RetBy_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       ( RetBy_Company_Name = @CompanyName) AND ( RetBy_Add1 = @CustomerAdd1) AND ("& _ 
                " RetBy_Add2 = @CustomerAdd2) AND ( RetBy_Add3 = @CustomerAdd3)"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd3", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 25 has three parameters: @AcctNo, then the RetBy company name and Add1.
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            ' Slot 25 updates every row sharing the RetBy company name and Add1.
            Me._commandCollection(25).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                RetBy_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       ( RetBy_Company_Name = @CompanyName) AND ( RetBy_Add1 = @CustomerAdd1)"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(25).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 26 has four parameters: @AcctNo, then the RetBy company name, Add1 and Add2.
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            ' Slot 26 matches the RetBy company name, Add1 and Add2.
            Me._commandCollection(26).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                RetBy_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       ( RetBy_Company_Name = @CompanyName) AND ( RetBy_Add1 = @CustomerAdd1) AND ("& _ 
                " RetBy_Add2 = @CustomerAdd2)"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd1", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerAdd2", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Add2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 27 is the last element the array can hold. A command added after it needs the
            ' upper bound above raised first.
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            ' Slot 27 updates every row with that RetBy company name, across all addresses.
            Me._commandCollection(27).CommandText = "UPDATE       [Additional Data]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                RetBy_Account_No = @AcctNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                "       ( RetBy_Company_Name = @CompanyName)"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcctNo", Global.System.Data.SqlDbType.NVarChar, 40, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Account_No", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' With this line every slot from 0 to 27 holds a command. Each parameter still has
            ' Value Nothing, so each must be given a value, or DBNull.Value, before its command
            ' runs.
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CompanyName", Global.System.Data.SqlDbType.NVarChar, 80, Global.System.Data.ParameterDirection.Input, 0, 0, "RetBy_Company_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads into dataTable the rows whose certificate company name and Add1 to Add3 equal the
        ''' four arguments, using slot 1. The steps run in a fixed order: point the shared adapter
        ''' at the command, give every parameter a value, clear the table if asked, then fill. It
        ''' returns the adapter's row count. Example: "N", "A1", "A2", "A3" where two stored rows
        ''' carry exactly those certificate values, one differing only in Add4, returns 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCert_CompanyName(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String, ByVal CustomerAdd2 As String, ByVal CustomerAdd3 As String) As Integer
            ' SelectCommand is shared by all twelve Fill methods, and this assignment is still in
            ' place after the method returns. Because the command is chosen before any Parameters
            ' write, the index-based writes below always land on slot 1 and never on whichever
            ' query ran before.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Each argument is tested on its own, so a single Nothing is enough to empty the
            ' result. Its parameter becomes DBNull.Value, that comparison is made against NULL,
            ' and the AND fails for every row. Example: "N", "A1", "A2", Nothing returns 0 even
            ' when rows with those first three values exist.
            If (CompanyName Is Nothing) Then
                ' Index 0 is @CompanyName only because it was the first parameter added to slot 1.
                ' The write goes by position, not by name.
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' An empty string is not Nothing, so it takes this branch and is sent as an empty
                ' NVarChar rather than NULL. The CType to String leaves the value as it is, since
                ' the argument is already a String.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' Index 1 holds the Add1 search value, compared against Cert_Add1.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' Passing Nothing for Add2 does not find stored rows whose Cert_Add2 is NULL, because
            ' NULL never equals NULL. Such rows can be reached only through a read that leaves
            ' Add2 out, such as FillByCert_CompanyName1Field.
            If (CustomerAdd2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CustomerAdd2,String)
            End If
            ' This is the last of slot 1's parameters. After this branch all four hold a string or
            ' DBNull.Value, which the adapter needs before it can run the command.
            If (CustomerAdd3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CustomerAdd3,String)
            End If
            ' When ClearBeforeFill is True, the table is emptied before the query runs, so a
            ' search that matches nothing leaves it with no rows. When it is False, new rows join
            ' those already present. If the table defines a primary key, a fetched row with a
            ' matching key overwrites the existing row; without one, every fetched row is
            ' appended, and repeating the same call can duplicate rows.
            If (Me.ClearBeforeFill = true) Then
                ' Clear runs before the query. If Fill then throws, for example because the server
                ' cannot be reached, the rows loaded earlier are already gone and the table stays
                ' empty.
                dataTable.Clear
            End If
            ' Fill opens the connection if it is closed and closes it again afterwards; an already
            ' open connection is left open. Any SqlException from the query reaches the caller,
            ' because nothing here catches it. The value Fill returns counts the rows it added or
            ' refreshed in this call.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' The returned count is not the table's total. Example: ClearBeforeFill False, three
            ' rows already loaded, two new matches and no key overlap: the result is 2 and the
            ' table holds 5.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose certificate company name and Add1 equal the two arguments, using
        ''' slot 2. Because Add2 to Add4 are ignored, a result can mix several addresses that share
        ''' their first line. Example: "N", "A1" with stored certificate rows (N, A1, B, C) and (N,
        ''' A1, D, NULL) returns 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCert_CompanyName1Field(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String) As Integer
            ' Choosing slot 2 here is what limits the search to two fields. Every later line
            ' writes by index into this command's two parameters.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Nothing for the company name becomes DBNull.Value, so the query compares the name to
            ' NULL and returns no rows, even when Add1 alone would match.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The value is sent as given, including any leading spaces. Only trailing spaces
                ' are ignored by the comparison, so " N" and "N" are different names.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Add1 is the only address line this method checks. Passing Nothing returns 0 rows,
            ' while passing an empty string matches rows whose Cert_Add1 is empty or only spaces.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' Index 1 is the last and only other parameter of slot 2. After this branch the
                ' command is fully set.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' The same ClearBeforeFill rule applies. With False, calling this after
            ' FillByCert_CompanyName for the same company adds the wider result to the stricter
            ' one, and without a primary key the rows both queries return appear twice.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill uses the slot 2 command assigned above. The count it returns is the number of
            ' rows added or refreshed by this call alone.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: three rows share company "N" and Add1 "A1" but have different Add2 values.
            ' With an empty starting table the method returns 3.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose certificate company name, Add1 and Add2 equal the arguments, using
        ''' slot 3. It sits between FillByCert_CompanyName and FillByCert_CompanyName1Field in
        ''' strictness. Example: for "N", "A1", "A2", a row with Add3 "X" and one with Add3 NULL
        ''' both come back, so the result is 2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCert_CompanyName2Fields(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String, ByVal CustomerAdd2 As String) As Integer
            ' Slot 3 has three parameters, and the three If blocks below write indexes 0, 1 and 2,
            ' covering every one.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Nothing for any one of the three arguments turns its comparison into a comparison
            ' with NULL, so the call returns 0 whatever the other two hold.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Index 1 holds the Add1 value. The CType leaves the string unchanged and only
            ' restates its type.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' Add2 is the last field this method compares. A row whose Cert_Add2 is NULL cannot be
            ' found here, even by passing Nothing.
            If (CustomerAdd2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                ' A value longer than 80 characters is cut by the parameter size before it is
                ' sent, so two long Add2 strings that differ only after character 80 find the same
                ' rows.
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CustomerAdd2,String)
            End If
            ' With ClearBeforeFill True the table holds only this query's rows afterwards. With
            ' False the rows are merged as described for FillByCert_CompanyName.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter runs slot 3 on the connection that InitCommandCollection bound to it,
            ' opening it first if it is closed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: an empty table, four rows for "N", "A1", "A2", one of them with Add3 NULL:
            ' the method returns 4.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads every row whose certificate company name equals the single argument, using slot 4,
        ''' whatever the address. It is the widest certificate read. Example: "N" with stored
        ''' addresses A, B and C under that name, two rows at A, returns 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCert_CompanyNameOnly(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String) As Integer
            ' Slot 4 has only the @CompanyName parameter, so this method writes index 0 and
            ' nothing else.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' Nothing and the empty string give different results here. Nothing becomes
            ' DBNull.Value and finds no row. "" is sent as an empty string and finds the rows
            ' whose name is empty or made only of spaces.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' Case sensitivity is decided by the column's collation on the server, not by this
                ' code. The string is sent exactly as passed.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Because this read can return many rows, ClearBeforeFill False with no primary key
            ' can grow the table quickly when the same name is loaded repeatedly.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' One query runs, and every certificate row for the name arrives in a single Fill.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' The result is the row count for this call. Comparing it with
            ' FillByCert_CompanyName's count for the same name shows how many rows differ in some
            ' address line.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose DispTo company name and Add1 to Add3 equal the four arguments,
        ''' using slot 5. It is the DispTo counterpart of FillByCert_CompanyName, with the same
        ''' parameter names, positions and Nothing handling. The argument names say Customer, but
        ''' the values are compared against the DispTo columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDispToCompany(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String, ByVal CustomerAdd2 As String, ByVal CustomerAdd3 As String) As Integer
            ' Slot 5 is chosen here. From this line on the writes go into DispTo search
            ' parameters, although the code below matches the certificate method line for line.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            ' A Nothing company name turns DispTo_Company_Name = NULL into the filter, so no rows
            ' come back.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The value becomes @CompanyName, which the WHERE text compares against
                ' DispTo_Company_Name.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Each address argument is handled independently. Example: "N", "A1", Nothing, "A3"
            ' sends NULL for Add2 and returns 0.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' Rows with a NULL DispTo_Add2 cannot be found here, since neither Nothing nor a
            ' string equals NULL.
            If (CustomerAdd2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CustomerAdd2,String)
            End If
            ' Index 3 is the last DispTo parameter. After this branch all four are set.
            If (CustomerAdd3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CustomerAdd3,String)
            End If
            ' The same ClearBeforeFill rule applies as for the certificate reads. With False,
            ' DispTo results and earlier certificate results can end up in the same table, because
            ' every read returns the same column list.
            If (Me.ClearBeforeFill = true) Then
                ' Clear empties the table before the query runs, so a failing query leaves it
                ' empty.
                dataTable.Clear
            End If
            ' Fill runs slot 5 and returns the rows added or refreshed by this call.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: two rows list "N", "A1", "A2", "A3" as their DispTo party while only one
            ' lists it as the certificate party. This method returns 2 where
            ' FillByCert_CompanyName returns 1.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose DispTo company name and Add1 equal the arguments, using slot 6.
        ''' Add2 to Add4 are not compared. Example: "N", "A1" returns the rows (N, A1, B) and (N,
        ''' A1, NULL) together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDispToCompany1Field(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String) As Integer
            ' Slot 6 has two parameters, and the two If blocks below fill indexes 0 and 1.
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            ' Nothing for the name gives zero rows. An empty string matches rows whose DispTo name
            ' is empty or only spaces.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Index 1 is the DispTo Add1 value, the only address line this method checks.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' The CType leaves the string as passed. Strings longer than 80 characters are cut
                ' by the parameter size before sending.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' The clear happens only after both parameters are set, so the table is untouched if
            ' an earlier line throws.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill runs the slot 6 query with the values just written.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: an empty table and five rows with DispTo name "N" and Add1 "A1" at three
            ' different Add2 values returns 5.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose DispTo company name, Add1 and Add2 equal the arguments, using slot
        ''' 7. Add3 and Add4 may differ between the returned rows. Example: "N", "A1", "A2" returns
        ''' both a row with Add3 "X" and one with Add3 "Y".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDispToCompany2Fields(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String, ByVal CustomerAdd2 As String) As Integer
            ' Slot 7 has three parameters, and the three If blocks below write indexes 0, 1 and 2.
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            ' A Nothing name becomes DBNull.Value and makes the whole filter fail for every row.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' A Nothing Add1 gives zero rows, even when the name and Add2 match.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' Add2 is the third and last comparison. Rows with a NULL DispTo_Add2 are never
            ' returned here.
            If (CustomerAdd2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                ' The value is sent as an NVarChar of up to 80 characters, and trailing spaces do
                ' not affect the comparison.
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CustomerAdd2,String)
            End If
            ' With ClearBeforeFill False, running this after FillByDispToCompany1Field for the
            ' same name and Add1 adds rows both queries return a second time unless the table has
            ' a primary key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens the connection if needed, runs slot 7 and closes the connection again if
            ' it opened it.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: three rows match on name, Add1 and Add2 and the table starts empty. The
            ' method returns 3.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads every row whose DispTo company name equals the argument, using slot 8, whatever
        ''' the address. Example: "N" with DispTo rows at two addresses, three rows in all, returns
        ''' 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDispToCompanyNameOnly(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String) As Integer
            ' Slot 8 has one parameter, and this method writes only index 0.
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            ' Nothing finds no row, while "" finds rows whose DispTo name is empty or made of
            ' spaces. The two are handled differently on purpose by this If.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The string is sent exactly as passed. Leading spaces count in the comparison and
                ' trailing spaces do not.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Because the result may cover many addresses, ClearBeforeFill True is what keeps the
            ' table limited to this one name.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' One query returns every matching DispTo row.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' The count covers rows added or refreshed in this call only.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose RetBy company name and Add1 to Add3 equal the four arguments, using
        ''' slot 9. It follows the same steps as FillByCert_CompanyName and FillByDispToCompany,
        ''' only against the RetBy columns. Example: "N", "A1", "A2", "A3" where one row has that
        ''' RetBy party returns 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRetBy_CompanyName(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String, ByVal CustomerAdd2 As String, ByVal CustomerAdd3 As String) As Integer
            ' Slot 9 is chosen here. The four writes below go by index into its RetBy search
            ' parameters.
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            ' A Nothing name means RetBy_Company_Name is compared to NULL, and the result is 0
            ' rows.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Index 1 carries Add1. A Nothing here also empties the result.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' Rows with a NULL RetBy_Add2 cannot be matched through this method.
            If (CustomerAdd2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CustomerAdd2,String)
            End If
            ' Index 3 is the last RetBy parameter. After this branch every parameter is set before
            ' Fill.
            If (CustomerAdd3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(CustomerAdd3,String)
            End If
            ' The same clear-or-merge rule as in the other Fill methods applies.
            If (Me.ClearBeforeFill = true) Then
                ' Clearing first means a query failure leaves the table with no rows.
                dataTable.Clear
            End If
            ' Fill runs slot 9 and returns the count of rows added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: the same address is the RetBy party on two rows and the DispTo party on one
            ' other row. This method returns 2, and FillByDispToCompany with the same values
            ' returns 1.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose RetBy company name and Add1 equal the two arguments, using slot 10.
        ''' Add2 to Add4 are ignored. Example: "N", "A1" returns rows with any Add2 or Add3 under
        ''' that name and first line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRetBy_CompanyName1Field(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String) As Integer
            ' Slot 10 has two parameters, at indexes 0 and 1.
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            ' A Nothing name gives zero rows. An empty string matches empty or space-only RetBy
            ' names.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Add1 is the only address line checked here. Nothing for it gives zero rows.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                ' The value is sent as passed and cut to 80 characters if longer.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' With ClearBeforeFill False this wider result is merged into any rows already loaded.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill runs slot 10 with the two values just set.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: four rows share RetBy name "N" and Add1 "A1" across two Add2 values. An
            ' empty table yields 4.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows whose RetBy company name, Add1 and Add2 equal the arguments, using slot
        ''' 11. Add3 and Add4 may differ. Example: "N", "A1", "A2" returns rows whose Add3 is "X",
        ''' "Y" or NULL alike.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRetBy_CompanyName2Fields(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String, ByVal CustomerAdd1 As String, ByVal CustomerAdd2 As String) As Integer
            ' Slot 11 has three parameters, which the three If blocks below fill by index.
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            ' A Nothing name gives zero rows, whatever the address arguments hold.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' Index 1 is the Add1 value, compared against RetBy_Add1.
            If (CustomerAdd1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(CustomerAdd1,String)
            End If
            ' Add2 is the last comparison. Rows with a NULL RetBy_Add2 are not found.
            If (CustomerAdd2 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                ' Trailing spaces in the stored or passed value do not change the match.
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(CustomerAdd2,String)
            End If
            ' The table is cleared only when ClearBeforeFill is True. Otherwise the rows are
            ' merged as in the other Fill methods.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill runs slot 11 on the bound connection and returns its count.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' Example: two rows match on name, Add1 and Add2 and the table starts empty, so the
            ' method returns 2.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads every row whose RetBy company name equals the argument, using slot 12, at any
        ''' address. It is the widest RetBy read. Example: "N" with RetBy rows at three addresses,
        ''' one row each, returns 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByRetBy_CompanyNameOnly(ByVal dataTable As Dataset.Additional_DataDataTable, ByVal CompanyName As String) As Integer
            ' Slot 12 has one parameter, and only index 0 is written.
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            ' Nothing finds no row, while "" finds rows whose RetBy name is empty or only spaces.
            If (CompanyName Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                ' The value is sent exactly as passed, cut to 80 characters if longer.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CompanyName,String)
            End If
            ' ClearBeforeFill True limits the table to this name's rows. False adds them to what
            ' is already loaded.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' One query returns all RetBy rows for the name.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' The returned count covers this call only, not the table's total when rows were kept
            ' from earlier fills.
            Return returnValue
        End Function
        
    End Class
    
End Namespace
