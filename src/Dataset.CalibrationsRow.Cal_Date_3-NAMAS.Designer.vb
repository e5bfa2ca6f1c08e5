Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inst_Desc_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Inst_Desc_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Desc_10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Inst_Desc_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Serial_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Serial_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serial_10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Serial_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_No_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cert_No_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_No_10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cert_No_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Date_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Date_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Date_10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Date_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Period_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_Period_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Period_10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_Period_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAMAS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.NAMASColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAMAS' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.NAMASColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
