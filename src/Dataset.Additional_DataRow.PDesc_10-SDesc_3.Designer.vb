Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Additional_DataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_10' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_10' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_10' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReturnDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.ReturnDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReturnDate' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.ReturnDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_5' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_6' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_7' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_8' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_9' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCat_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCat_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCat_10' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCat_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_5' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_6' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_7' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_8' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_9' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PNom_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PNom_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PNom_10' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PNom_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCount_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCount_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCount_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCount_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDesc_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SDesc_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDesc_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SDesc_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCode_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCode_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCode_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCode_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCost_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCost_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCost_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCost_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCat_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCat_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCat_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCat_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNom_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SNom_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNom_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SNom_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCount_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCount_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCount_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCount_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDesc_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SDesc_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDesc_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SDesc_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCode_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCode_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCode_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCode_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCost_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCost_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCost_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCost_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCat_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCat_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCat_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCat_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SNom_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SNom_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SNom_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SNom_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCount_3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SCount_3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCount_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SCount_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SDesc_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.SDesc_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDesc_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.SDesc_3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
