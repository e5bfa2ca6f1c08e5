Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Additional_DataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quote_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Quote_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quote_No' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Quote_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_2() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_2Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_3() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_3Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_4() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_4Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_5() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_5Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_5' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_5' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_5' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_5' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_6() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_6Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_6' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_6' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_6' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_6' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_7() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_7Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_7' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_7' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_7' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_7' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_8() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_8Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_8' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_8' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_8' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_8' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_9() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_9Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_9' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PDesc_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PDesc_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PDesc_9' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PDesc_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCode_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCode_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCode_9' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCode_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCost_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCost_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCost_9' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCost_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PCount_10() As Short
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.PCount_10Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCount_10' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.PCount_10Column) = value
            End Set
        End Property
        
    End Class
    
End Class
