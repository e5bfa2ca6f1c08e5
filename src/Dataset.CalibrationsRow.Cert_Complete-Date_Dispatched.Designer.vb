Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCalibrations As CalibrationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCalibrations = CType(Me.Table,CalibrationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Complete() As Boolean
            Get
                Return CType(Me(Me.tableCalibrations.Cert_CompleteColumn),Boolean)
            End Get
            Set
                Me(Me.tableCalibrations.Cert_CompleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quality() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.QualityColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quality' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.QualityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Comment_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Comment_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Comment_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Comment_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Comment_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Comment_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Comment_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Comment_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Comment_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Comment_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Uncert10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Uncert10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Repair_Cat() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Repair_CatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repair_Cat' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Repair_CatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Job_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Job_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_no' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Job_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Order_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Order_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Order_No' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Order_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Invoice_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Invoice_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invoice_No' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Invoice_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cust_Acc_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cust_Acc_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust_Acc_No' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cust_Acc_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Service_Required() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Service_RequiredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Service_Required' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Service_RequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Calibration_Required() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Calibration_RequiredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Calibration_Required' in table 'Calibrations' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Calibration_RequiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Max_Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Max_CostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max_Cost' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Max_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Test_Time() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Test_TimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Test_Time' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Test_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Repair_Time() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Repair_TimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repair_Time' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Repair_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Job_Comment_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Job_Comment_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_Comment_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Job_Comment_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Job_Comment_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Job_Comment_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_Comment_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Job_Comment_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cust_Comment1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cust_Comment1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust_Comment1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cust_Comment1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cust_Comment2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cust_Comment2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cust_Comment2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cust_Comment2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Damaged() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.DamagedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Damaged' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.DamagedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Repair_cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Repair_costColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repair_cost' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Repair_costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Cal_CostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Cost' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Cal_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parts_Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Parts_CostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts_Cost' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Parts_CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quote_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Quote_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quote_Status' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Quote_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Returned_With() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Returned_WithColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Returned_With' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Returned_WithColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Under_Warranty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Under_WarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Under_Warranty' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Under_WarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Date_Dispatched() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Date_DispatchedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Dispatched' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Date_DispatchedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
