Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Additional_DataRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdditional_Data As Additional_DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdditional_Data = CType(Me.Table,Additional_DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetBy_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.RetBy_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetBy_Location' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.RetBy_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetBy_UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.RetBy_UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetBy_UserName' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.RetBy_UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetBy_DeptHead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.RetBy_DeptHeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetBy_DeptHead' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.RetBy_DeptHeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetBy_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.RetBy_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetBy_Fax' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.RetBy_FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetBy_Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.RetBy_TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetBy_Tel' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.RetBy_TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RetBy_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.RetBy_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetBy_email' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.RetBy_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Account_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_Account_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Account_No' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_Account_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Company_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_Company_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Company_Name' in table 'Additional Data' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_Company_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Add1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_Add1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Add1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_Add1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Add2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_Add2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Add2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_Add2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Add3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_Add3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Add3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_Add3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Add4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_Add4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Add4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_Add4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Site' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Dept' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Location' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_UserName' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_DeptHead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_DeptHeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_DeptHead' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_DeptHeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Fax' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_Tel' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cert_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.Cert_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cert_email' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.Cert_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Account_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_Account_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Account_No' in table 'Additional Data' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_Account_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Company_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_Company_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Company_Name' in table 'Additional Data' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_Company_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Add1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_Add1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Add1' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_Add1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Add2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_Add2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Add2' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_Add2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Add3() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_Add3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Add3' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_Add3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Add4() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_Add4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Add4' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_Add4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Site() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Site' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Dept' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Location() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Location' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_UserName' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_DeptHead() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_DeptHeadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_DeptHead' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_DeptHeadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Fax' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_Tel' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispTo_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.DispTo_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DispTo_email' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.DispTo_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.CustMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustMemo' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.CustMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JobMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.JobMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobMemo' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.JobMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QuoteMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdditional_Data.QuoteMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuoteMemo' in table 'Additional Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdditional_Data.QuoteMemoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
