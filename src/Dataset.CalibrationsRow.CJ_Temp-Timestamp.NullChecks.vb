' Gives typed read and write access to fields of one row of a Calibrations table, plus DBNull
' tests and DBNull setters for further columns of that row. Each property reads the untyped
' DataRow indexer with a column object taken from tableCalibrations and converts the result with
' CType to String, Short or Date. A failed conversion, a DBNull field among them, comes back as a
' StrongTypingException that wraps the InvalidCastException. Setters write back through the same
' indexer, so DataRow change tracking and column events apply. Callers test a field with an
' IsXNull function before a typed read, and a SetXNull sub stores Convert.DBNull, after which the
' matching test returns True.
Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalibrationsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Gets or sets CJ_Temp as a String. The getter reads the untyped DataRow indexer and
        ''' converts the value, and the setter writes straight back, so nothing is cached and every
        ''' read reflects the row's current contents.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CJ_Temp() As String
            Get
                ' The Try only changes the exception type and holds nothing open, so a failed read
                ' leaves the row exactly as it was.
                Try 
                    ' Me(column) returns Object. CType to String passes a String field through,
                    ' but a DBNull field cannot be converted and raises InvalidCastException,
                    ' which is how an unset field shows up here.
                    Return CType(Me(Me.tableCalibrations.CJ_TempColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the inner exception, so its conversion message
                    ' is kept. Callers that want no exception must test the field with
                    ' DataRow.IsNull before reading it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CJ_Temp' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer fires the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged row to Modified, so the edit is
                ' tracked in RowState.
                Me(Me.tableCalibrations.CJ_TempColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spare_1 follows the same read, convert and wrap steps as CJ_Temp, bound to
        ''' Spare_1Column. A DBNull field throws rather than reading back as an empty string or
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spare_1() As String
            Get
                Try 
                    ' If the field holds a non-string value, CType still applies VB's runtime
                    ' conversion to String, so a number stored there reads back as its text
                    ' instead of failing.
                    Return CType(Me(Me.tableCalibrations.Spare_1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is caught. Any other exception from the indexer
                    ' passes through unwrapped, for example DeletedRowInaccessibleException when
                    ' the row has been deleted.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spare_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Spare_1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spare_2 reads and writes Spare_2Column under the same rules. The getter never
        ''' substitutes a default, so its result is either the stored text or an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spare_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Spare_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spare_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no DBNull or range checking of its own. Whatever is passed goes
                ' to the DataRow, which applies the column's type conversion and constraints.
                Me(Me.tableCalibrations.Spare_2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spare_3 reaches its field through the column object Spare_3Column rather than a column
        ''' name, so no name lookup happens on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spare_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Spare_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spare_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Spare_3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parts_Used is a text field. Reading it on a new row where it was never assigned throws
        ''' StrongTypingException, because a new row's fields hold the column default, and that
        ''' default is DBNull unless one was set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Parts_Used() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Parts_UsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts_Used' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Parts_UsedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cal_Duration is the only Short property here. A stored 90 reads back as 90, and a DBNull
        ''' field throws StrongTypingException just as the String properties do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cal_Duration() As Short
            Get
                Try 
                    ' CType to Short on an Object uses VB's runtime conversion. A field holding
                    ' the string "45" converts to 45, while a value above 32767 raises
                    ' OverflowException, which this Catch does not handle.
                    Return CType(Me(Me.tableCalibrations.Cal_DurationColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cal_Duration' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short is boxed into the DataRow. Its type limits callers to -32768 through
                ' 32767, so a duration of 40000 cannot be passed to this setter.
                Me(Me.tableCalibrations.Cal_DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Engineer is a String field read and written like the others. Code filling a new row must
        ''' assign it, or test it for DBNull, before reading it back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Engineer() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.EngineerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Engineer' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.EngineerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_1 is the first of fifteen numbered part-code properties, PartCode_1 through
        ''' PartCode_15. Each is bound to its own column with the same get and set rules, and none
        ''' depends on another, so they can be filled in any order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_1() As String
            Get
                Try 
                    ' Each numbered property names its own column object. Copying this block for
                    ' another slot means changing the column in the getter and setter and the name
                    ' in the exception message.
                    Return CType(Me(Me.tableCalibrations.PartCode_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_1' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_2 throws on read when unassigned, so code reading a slot that may be empty
        ''' needs a DBNull test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_2' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writing PartCode_3 changes only PartCode_3Column and leaves every other slot in the row
        ''' as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_3' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter's exception message names both column and table, so a report of the failure
        ''' shows which part-code slot was empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_4' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_5 uses the same String conversion and the same StrongTypingException for a
        ''' DBNull field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_5' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each part-code setter, PartCode_6 included, fires its own pair of column-change events,
        ''' so filling six slots raises six pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_6' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_7 is handled identically to the slots before it, with PartCode_7Column as the
        ''' only difference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_7' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_8' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_9' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_9Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_10 uses a two-digit suffix in both the property and its column,
        ''' PartCode_10Column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_10' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_11' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_12' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_12Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_13 follows the same pattern and is independent of the other slots.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_13' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_14' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_14Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PartCode_15 is the last numbered part-code property here and follows the same rules as
        ''' PartCode_1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartCode_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.PartCode_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartCode_15' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.PartCode_15Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Category is text read and written through CategoryColumn. A DBNull category throws on
        ''' read just like the part codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Category' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.CategoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fast_Turnaround is converted to a String, not a Boolean, so the getter returns whatever
        ''' text is stored and leaves its meaning to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fast_Turnaround() As String
            Get
                Try 
                    Return CType(Me(Me.tableCalibrations.Fast_TurnaroundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fast_Turnaround' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCalibrations.Fast_TurnaroundColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Timestamp is the only Date property here. CType to Date returns the stored date with its
        ''' time of day, and a DBNull field throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Timestamp() As Date
            Get
                Try 
                    ' If the field held text, VB's runtime conversion would parse it. Text that is
                    ' not a valid date raises InvalidCastException and is wrapped in the same
                    ' StrongTypingException.
                    Return CType(Me(Me.tableCalibrations.TimestampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Timestamp' in table 'Calibrations' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored as given. This setter applies no time zone change
                ' and no rounding.
                Me(Me.tableCalibrations.TimestampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the Cal_Ref field holds DBNull. DataRow.IsNull does not convert the
        ''' value, so this test never throws a cast error and can guard a typed read that otherwise
        ''' would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCal_RefNull() As Boolean
            ' IsNull takes the column object, so no lookup by name is made. On a deleted row this
            ' read throws DeletedRowInaccessibleException instead of returning.
            Return Me.IsNull(Me.tableCalibrations.Cal_RefColumn)
        End Function
        
        ''' <summary>
        ''' Clears Cal_Ref by storing Convert.DBNull. Afterwards IsCal_RefNull returns True until a
        ''' new value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCal_RefNull()
            ' Convert.DBNull is the same object as DBNull.Value. The write goes through the
            ' indexer, so it is tracked and fires column-change events like any other assignment.
            Me(Me.tableCalibrations.Cal_RefColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Inst_ID for DBNull without reading it as a typed value, so it never raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInst_IDNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Inst_IDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Inst_ID. Nothing in this sub checks the current value first, so the
        ''' write happens even when the field is already DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInst_IDNull()
            Me(Me.tableCalibrations.Inst_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True for an unset Cert_No. A freshly created row reports True here unless the
        ''' column carries a default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCert_NoNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Cert_NoColumn)
        End Function
        
        ''' <summary>
        ''' Blanks Cert_No. After the call IsCert_NoNull returns True, and a typed read of that
        ''' field would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCert_NoNull()
            Me(Me.tableCalibrations.Cert_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Cust_Ref holds DBNull. Only the field's null state is read, and the
        ''' row is never changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCust_RefNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Cust_RefColumn)
        End Function
        
        ''' <summary>
        ''' Sets Cust_Ref to DBNull through the indexer, which marks an Unchanged row as Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCust_RefNull()
            Me(Me.tableCalibrations.Cust_RefColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test Cal_Date with this before converting it to a typed value, since a DBNull date
        ''' cannot be cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCal_DateNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Cal_DateColumn)
        End Function
        
        ''' <summary>
        ''' Clears Cal_Date. A later assignment of a real date makes IsCal_DateNull return False
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCal_DateNull()
            Me(Me.tableCalibrations.Cal_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Rec_Date holds DBNull, checked the same way as Cal_Date but for its own
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRec_DateNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Rec_DateColumn)
        End Function
        
        ''' <summary>
        ''' Clears Rec_Date independently of Cal_Date. Each date field has its own column and its
        ''' own null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRec_DateNull()
            Me(Me.tableCalibrations.Rec_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Proc_no holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProc_noNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Proc_noColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Proc_no, firing the same column-change events as a normal assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProc_noNull()
            Me(Me.tableCalibrations.Proc_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks Cal_By for DBNull before any typed read of that field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCal_ByNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Cal_ByColumn)
        End Function
        
        ''' <summary>
        ''' Clears Cal_By. Afterwards IsCal_ByNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCal_ByNull()
            Me(Me.tableCalibrations.Cal_ByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the Version field holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVersionNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.VersionColumn)
        End Function
        
        ''' <summary>
        ''' Sets Version to DBNull. Nothing in this sub checks the current value first, so the write
        ''' happens even when the field is already empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVersionNull()
            Me(Me.tableCalibrations.VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests TempColumn, which is a different column from the CJ_TempColumn used by the CJ_Temp
        ''' property. The two fields are tested and cleared independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTempNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.TempColumn)
        End Function
        
        ''' <summary>
        ''' Clears Temp only. CJ_Temp keeps its value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTempNull()
            Me(Me.tableCalibrations.TempColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Humidity holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHumidityNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.HumidityColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Humidity. After the call IsHumidityNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHumidityNull()
            Me(Me.tableCalibrations.HumidityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether MVolt holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMVoltNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.MVoltColumn)
        End Function
        
        ''' <summary>
        ''' Clears MVolt. Its sibling MFreq is left as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMVoltNull()
            Me(Me.tableCalibrations.MVoltColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether MFreq holds DBNull, using its own column object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMFreqNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.MFreqColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in MFreq through the indexer, so the change appears in RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMFreqNull()
            Me(Me.tableCalibrations.MFreqColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Cal_Int holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCal_IntNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Cal_IntColumn)
        End Function
        
        ''' <summary>
        ''' Clears Cal_Int. IsCal_IntNull then returns True until a value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCal_IntNull()
            Me(Me.tableCalibrations.Cal_IntColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Quality for DBNull. It only reads the field's state and never changes the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQualityNull() As Boolean
            Return Me.IsNull(Me.tableCalibrations.QualityColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Quality, firing ColumnChanging and ColumnChanged like any other write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQualityNull()
            Me(Me.tableCalibrations.QualityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Comment_1 holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComment_1Null() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Comment_1Column)
        End Function
        
        ''' <summary>
        ''' Clears Comment_1. Afterwards IsComment_1Null returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComment_1Null()
            Me(Me.tableCalibrations.Comment_1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Comment_2 for DBNull. Like the other tests it reads only whether the field is
        ''' DBNull and never changes the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComment_2Null() As Boolean
            Return Me.IsNull(Me.tableCalibrations.Comment_2Column)
        End Function
        
    End Class
    
End Class
