Namespace DatasetTableAdapters
    
    Partial Public Class Additional_DataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Cal_Ref As Global.System.Nullable(Of Short), ByVal Inst_ID As String, ByVal RetBy_Account_No As String, ByVal RetBy_Company_Name As String, ByVal RetBy_Add1 As String, ByVal RetBy_Add2 As String, ByVal RetBy_Add3 As String, ByVal RetBy_Add4 As String, ByVal RetBy_Site As String, ByVal RetBy_Dept As String, ByVal RetBy_Location As String, ByVal RetBy_UserName As String, ByVal RetBy_DeptHead As String, ByVal RetBy_Fax As String, ByVal RetBy_Tel As String, ByVal RetBy_email As String, ByVal Cert_Account_No As String, ByVal Cert_Company_Name As String, ByVal Cert_Add1 As String, ByVal Cert_Add2 As String, ByVal Cert_Add3 As String, ByVal Cert_Add4 As String, ByVal Cert_Site As String, ByVal Cert_Dept As String, ByVal Cert_Location As String, ByVal Cert_UserName As String, ByVal Cert_DeptHead As String, ByVal Cert_Fax As String, ByVal Cert_Tel As String, ByVal Cert_email As String, ByVal DispTo_Account_No As String, ByVal DispTo_Company_Name As String, ByVal DispTo_Add1 As String, ByVal DispTo_Add2 As String, ByVal DispTo_Add3 As String, ByVal DispTo_Add4 As String, ByVal DispTo_Site As String, ByVal DispTo_Dept As String, ByVal DispTo_Location As String, ByVal DispTo_UserName As String, ByVal DispTo_DeptHead As String, ByVal DispTo_Fax As String, ByVal DispTo_Tel As String, ByVal DispTo_email As String, ByVal CustMemo As String, ByVal JobMemo As String, ByVal QuoteMemo As String, ByVal Quote_No As String, ByVal PCount_1 As Global.System.Nullable(Of Short), ByVal PDesc_1 As String, ByVal PCode_1 As String, ByVal PCost_1 As String, ByVal PCount_2 As Global.System.Nullable(Of Short), ByVal PDesc_2 As String, ByVal PCode_2 As String, ByVal PCost_2 As String, ByVal PCount_3 As Global.System.Nullable(Of Short), ByVal PDesc_3 As String, ByVal PCode_3 As String, ByVal PCost_3 As String, ByVal PCount_4 As Global.System.Nullable(Of Short), ByVal PDesc_4 As String, ByVal PCode_4 As String, ByVal PCost_4 As String, ByVal PCount_5 As Global.System.Nullable(Of Short), ByVal PDesc_5 As String, ByVal PCode_5 As String, ByVal PCost_5 As String, ByVal PCount_6 As Global.System.Nullable(Of Short), ByVal PDesc_6 As String, ByVal PCode_6 As String, ByVal PCost_6 As String, ByVal PCount_7 As Global.System.Nullable(Of Short), ByVal PDesc_7 As String, ByVal PCode_7 As String, ByVal PCost_7 As String, ByVal PCount_8 As Global.System.Nullable(Of Short), ByVal PDesc_8 As String, ByVal PCode_8 As String, ByVal PCost_8 As String, ByVal PCount_9 As Global.System.Nullable(Of Short), ByVal PDesc_9 As String, ByVal PCode_9 As String, ByVal PCost_9 As String, ByVal PCount_10 As Global.System.Nullable(Of Short), ByVal PDesc_10 As String, ByVal PCode_10 As String, ByVal PCost_10 As String, ByVal ReportName As String, ByVal ReturnDate As Global.System.Nullable(Of Date), ByVal PCat_1 As String, ByVal PCat_2 As String, ByVal PCat_3 As String, ByVal PCat_4 As String, ByVal PCat_5 As String, ByVal PCat_6 As String, ByVal PCat_7 As String, ByVal PCat_8 As String, ByVal PCat_9 As String, ByVal PCat_10 As String, ByVal PNom_1 As String, ByVal PNom_2 As String, ByVal PNom_3 As String, ByVal PNom_4 As String, ByVal PNom_5 As String, ByVal PNom_6 As String, ByVal PNom_7 As String, ByVal PNom_8 As String, ByVal PNom_9 As String, ByVal PNom_10 As String, ByVal SCount_1 As Global.System.Nullable(Of Short), ByVal SDesc_1 As String, ByVal SCode_1 As String, ByVal SCost_1 As String, ByVal SCat_1 As String, ByVal SNom_1 As String, ByVal SCount_2 As Global.System.Nullable(Of Short), ByVal SDesc_2 As String, ByVal SCode_2 As String, ByVal SCost_2 As String, ByVal SCat_2 As String, ByVal SNom_2 As String, ByVal SCount_3 As Global.System.Nullable(Of Short), ByVal SDesc_3 As String, ByVal SCode_3 As String, ByVal SCost_3 As String, ByVal SCat_3 As String, ByVal SNom_3 As String, ByVal SCount_4 As Global.System.Nullable(Of Short), ByVal SDesc_4 As String, ByVal SCode_4 As String, ByVal SCost_4 As String, ByVal SCat_4 As String, ByVal SNom_4 As String, ByVal SCount_5 As Global.System.Nullable(Of Short), ByVal SDesc_5 As String, ByVal SCode_5 As String, ByVal SCost_5 As String, ByVal SCat_5 As String, ByVal SNom_5 As String) As Integer
            If (Cal_Ref.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Cal_Ref.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Inst_ID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Inst_ID,String)
            End If
            If (RetBy_Account_No Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(RetBy_Account_No,String)
            End If
            If (RetBy_Company_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(RetBy_Company_Name,String)
            End If
            If (RetBy_Add1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RetBy_Add1,String)
            End If
            If (RetBy_Add2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RetBy_Add2,String)
            End If
            If (RetBy_Add3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(RetBy_Add3,String)
            End If
            If (RetBy_Add4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(RetBy_Add4,String)
            End If
            If (RetBy_Site Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(RetBy_Site,String)
            End If
            If (RetBy_Dept Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RetBy_Dept,String)
            End If
            If (RetBy_Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RetBy_Location,String)
            End If
            If (RetBy_UserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RetBy_UserName,String)
            End If
            If (RetBy_DeptHead Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RetBy_DeptHead,String)
            End If
            If (RetBy_Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(RetBy_Fax,String)
            End If
            If (RetBy_Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(RetBy_Tel,String)
            End If
            If (RetBy_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(RetBy_email,String)
            End If
            If (Cert_Account_No Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Cert_Account_No,String)
            End If
            If (Cert_Company_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Cert_Company_Name,String)
            End If
            If (Cert_Add1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cert_Add1,String)
            End If
            If (Cert_Add2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Cert_Add2,String)
            End If
            If (Cert_Add3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Cert_Add3,String)
            End If
            If (Cert_Add4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Cert_Add4,String)
            End If
            If (Cert_Site Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Cert_Site,String)
            End If
            If (Cert_Dept Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Cert_Dept,String)
            End If
            If (Cert_Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Cert_Location,String)
            End If
            If (Cert_UserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cert_UserName,String)
            End If
            If (Cert_DeptHead Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Cert_DeptHead,String)
            End If
            If (Cert_Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Cert_Fax,String)
            End If
            If (Cert_Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Cert_Tel,String)
            End If
            If (Cert_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Cert_email,String)
            End If
            If (DispTo_Account_No Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DispTo_Account_No,String)
            End If
            If (DispTo_Company_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(DispTo_Company_Name,String)
            End If
            If (DispTo_Add1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DispTo_Add1,String)
            End If
            If (DispTo_Add2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(DispTo_Add2,String)
            End If
            If (DispTo_Add3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DispTo_Add3,String)
            End If
            If (DispTo_Add4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DispTo_Add4,String)
            End If
            If (DispTo_Site Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DispTo_Site,String)
            End If
            If (DispTo_Dept Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DispTo_Dept,String)
            End If
            If (DispTo_Location Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(DispTo_Location,String)
            End If
            If (DispTo_UserName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DispTo_UserName,String)
            End If
            If (DispTo_DeptHead Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(DispTo_DeptHead,String)
            End If
            If (DispTo_Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(DispTo_Fax,String)
            End If
            If (DispTo_Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(DispTo_Tel,String)
            End If
            If (DispTo_email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(DispTo_email,String)
            End If
            If (CustMemo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CustMemo,String)
            End If
            If (JobMemo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(JobMemo,String)
            End If
            If (QuoteMemo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(QuoteMemo,String)
            End If
            If (Quote_No Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Quote_No,String)
            End If
            If (PCount_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PCount_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PDesc_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PDesc_1,String)
            End If
            If (PCode_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PCode_1,String)
            End If
            If (PCost_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PCost_1,String)
            End If
            If (PCount_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PCount_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PDesc_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PDesc_2,String)
            End If
            If (PCode_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PCode_2,String)
            End If
            If (PCost_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PCost_2,String)
            End If
            If (PCount_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PCount_3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PDesc_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(PDesc_3,String)
            End If
            If (PCode_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PCode_3,String)
            End If
            If (PCost_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PCost_3,String)
            End If
            If (PCount_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(PCount_4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (PDesc_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(PDesc_4,String)
            End If
            If (PCode_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(PCode_4,String)
            End If
            If (PCost_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(PCost_4,String)
            End If
            If (PCount_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PCount_5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PDesc_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PDesc_5,String)
            End If
            If (PCode_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(PCode_5,String)
            End If
            If (PCost_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PCost_5,String)
            End If
            If (PCount_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(PCount_6.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (PDesc_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(PDesc_6,String)
            End If
            If (PCode_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PCode_6,String)
            End If
            If (PCost_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(PCost_6,String)
            End If
            If (PCount_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(PCount_7.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PDesc_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PDesc_7,String)
            End If
            If (PCode_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(PCode_7,String)
            End If
            If (PCost_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(PCost_7,String)
            End If
            If (PCount_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(PCount_8.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (PDesc_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(PDesc_8,String)
            End If
            If (PCode_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(PCode_8,String)
            End If
            If (PCost_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PCost_8,String)
            End If
            If (PCount_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(PCount_9.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PDesc_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PDesc_9,String)
            End If
            If (PCode_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PCode_9,String)
            End If
            If (PCost_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(PCost_9,String)
            End If
            If (PCount_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(PCount_10.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PDesc_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(PDesc_10,String)
            End If
            If (PCode_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(PCode_10,String)
            End If
            If (PCost_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(PCost_10,String)
            End If
            If (ReportName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(ReportName,String)
            End If
            If (ReturnDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(ReturnDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PCat_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(PCat_1,String)
            End If
            If (PCat_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(PCat_2,String)
            End If
            If (PCat_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(PCat_3,String)
            End If
            If (PCat_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(PCat_4,String)
            End If
            If (PCat_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(PCat_5,String)
            End If
            If (PCat_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(PCat_6,String)
            End If
            If (PCat_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(PCat_7,String)
            End If
            If (PCat_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(PCat_8,String)
            End If
            If (PCat_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(PCat_9,String)
            End If
            If (PCat_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(PCat_10,String)
            End If
            If (PNom_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(PNom_1,String)
            End If
            If (PNom_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(PNom_2,String)
            End If
            If (PNom_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(PNom_3,String)
            End If
            If (PNom_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(PNom_4,String)
            End If
            If (PNom_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(PNom_5,String)
            End If
            If (PNom_6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(PNom_6,String)
            End If
            If (PNom_7 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(PNom_7,String)
            End If
            If (PNom_8 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(PNom_8,String)
            End If
            If (PNom_9 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(PNom_9,String)
            End If
            If (PNom_10 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(PNom_10,String)
            End If
            If (SCount_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(SCount_1.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (SDesc_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(SDesc_1,String)
            End If
            If (SCode_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(SCode_1,String)
            End If
            If (SCost_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(SCost_1,String)
            End If
            If (SCat_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(SCat_1,String)
            End If
            If (SNom_1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(SNom_1,String)
            End If
            If (SCount_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(SCount_2.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (SDesc_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(SDesc_2,String)
            End If
            If (SCode_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(SCode_2,String)
            End If
            If (SCost_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(SCost_2,String)
            End If
            If (SCat_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(SCat_2,String)
            End If
            If (SNom_2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(SNom_2,String)
            End If
            If (SCount_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(SCount_3.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (SDesc_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(SDesc_3,String)
            End If
            If (SCode_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(SCode_3,String)
            End If
            If (SCost_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(SCost_3,String)
            End If
            If (SCat_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(SCat_3,String)
            End If
            If (SNom_3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(SNom_3,String)
            End If
            If (SCount_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(SCount_4.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (SDesc_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(SDesc_4,String)
            End If
            If (SCode_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(SCode_4,String)
            End If
            If (SCost_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(SCost_4,String)
            End If
            If (SCat_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(SCat_4,String)
            End If
            If (SNom_4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(SNom_4,String)
            End If
            If (SCount_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(SCount_5.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (SDesc_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(SDesc_5,String)
            End If
            If (SCode_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(SCode_5,String)
            End If
            If (SCost_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(SCost_5,String)
            End If
            If (SCat_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(SCat_5,String)
            End If
            If (SNom_5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(SNom_5,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateCertDetails(ByVal AcctNo As String, ByVal CompanyName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal Add3 As String, ByVal Add4 As String, ByVal CalRef As Global.System.Nullable(Of Short), ByVal InstID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(17)
            If (AcctNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(AcctNo,String)
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CompanyName,String)
            End If
            If (Add1 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Add1,String)
            End If
            If (Add2 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Add2,String)
            End If
            If (Add3 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Add3,String)
            End If
            If (Add4 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Add4,String)
            End If
            If (CalRef.HasValue = true) Then
                command.Parameters(6).Value = CType(CalRef.Value,Short)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (InstID Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(InstID,String)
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
        Public Overloads Overridable Function UpdateDispTo(ByVal AcctNo As String, ByVal CompanyName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal Add3 As String, ByVal Add4 As String, ByVal CalRef As Global.System.Nullable(Of Short), ByVal InstID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(18)
            If (AcctNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(AcctNo,String)
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CompanyName,String)
            End If
            If (Add1 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Add1,String)
            End If
            If (Add2 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Add2,String)
            End If
            If (Add3 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Add3,String)
            End If
            If (Add4 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Add4,String)
            End If
            If (CalRef.HasValue = true) Then
                command.Parameters(6).Value = CType(CalRef.Value,Short)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (InstID Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(InstID,String)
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
        Public Overloads Overridable Function UpdateRetBy(ByVal AcctNo As String, ByVal CompanyName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal Add3 As String, ByVal Add4 As String, ByVal CalRef As Global.System.Nullable(Of Short), ByVal InstID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(23)
            If (AcctNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(AcctNo,String)
            End If
            If (CompanyName Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(CompanyName,String)
            End If
            If (Add1 Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Add1,String)
            End If
            If (Add2 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Add2,String)
            End If
            If (Add3 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Add3,String)
            End If
            If (Add4 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Add4,String)
            End If
            If (CalRef.HasValue = true) Then
                command.Parameters(6).Value = CType(CalRef.Value,Short)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (InstID Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(InstID,String)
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
