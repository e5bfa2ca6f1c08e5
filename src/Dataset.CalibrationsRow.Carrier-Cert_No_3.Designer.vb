Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Carrier() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.CarrierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carrier' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.CarrierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tol_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Tol_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tol_Title' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Tol_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubConName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.SubConNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubConName' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.SubConNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubConOrderNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.SubConOrderNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubConOrderNo' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.SubConOrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DespToSubCon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.DespToSubConColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DespToSubCon' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.DespToSubConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RecFromSubCon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.RecFromSubConColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecFromSubCon' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.RecFromSubConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ActualCustName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.ActualCustNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualCustName' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.ActualCustNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_Val_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Test_Val_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test_Val_Title' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Test_Val_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reading_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Reading_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reading_Title' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Reading_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Result_Opt() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Result_OptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Result_Opt' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Result_OptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Print_Uncerts() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Print_UncertsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Print_Uncerts' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Print_UncertsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Title' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lab_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Lab_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lab_Number' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Lab_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lab_Add_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Lab_Add_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lab_Add_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Lab_Add_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lab_Add_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Lab_Add_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lab_Add_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Lab_Add_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lab_Add_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Lab_Add_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lab_Add_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Lab_Add_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lab_Add_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Lab_Add_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lab_Add_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Lab_Add_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lab_Add_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Lab_Add_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lab_Add_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Lab_Add_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Signatory_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Signatory_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signatory_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Signatory_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Signatory_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Signatory_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signatory_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Signatory_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Signatory_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Signatory_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signatory_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Signatory_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Signatory_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Signatory_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signatory_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Signatory_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Signatory_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Signatory_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signatory_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Signatory_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sys_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Sys_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sys_No' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Sys_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marg_Pass() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Marg_PassColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marg_Pass' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Marg_PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
