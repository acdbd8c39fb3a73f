Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class SEDD
    Inherits DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes a debugger running with Just My Code step over these
        ''' accessors. Each property is a typed view over one cell of this row and keeps no copy of
        ''' it, so every read goes back to the row's current value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bottles() As String
            Get
                ' The read goes through the untyped indexer and then CType. A DBNull cell cannot
                ' convert to String, so the InvalidCastException is caught and rethrown as
                ' StrongTypingException, with the original kept as InnerException.
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.BottlesColumn),String)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught. If the row's RowState is Deleted, the
                    ' indexer throws DeletedRowInaccessibleException before the cast runs, and
                    ' that exception passes through unchanged.
                    Throw New StrongTypingException("The value for column 'Bottles' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so the column's type, read-only,
                ' null and length rules check the value. It also raises the table's ColumnChanging
                ' and ColumnChanged events and turns an Unchanged row into Modified. Between
                ' BeginEdit and EndEdit the value is held as the proposed version.
                Me(Me.tablePrepPlusCleanCharacteristics.BottlesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BottleType() As String
            Get
                Try 
                    ' A new row starts with each column's DefaultValue, which is DBNull unless the
                    ' column sets one. If BottleType was never assigned, this read throws
                    ' StrongTypingException naming 'BottleType'. Callers that can meet empty cells
                    ' should test the cell with the row's IsNull method before reading.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.BottleTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BottleType' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                ' No conversion is done here: the boxed String is handed to the indexer, and the
                ' column's DataType decides whether it is accepted.
                Me(Me.tablePrepPlusCleanCharacteristics.BottleTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Try 
                    ' With Option Strict Off, CType on an Object calls the Visual Basic runtime
                    ' conversion. A cell holding a number would therefore come back as its text,
                    ' and only values that cannot convert, such as DBNull, reach the catch.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientID' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a value equal to the current one still goes through the indexer, so
                ' the change events fire either way.
                Me(Me.tablePrepPlusCleanCharacteristics.ClientIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodCategory() As String
            Get
                Try 
                    ' Same read-then-cast pattern as the other properties. The cell's value is
                    ' fetched on every call, so two reads can differ if another writer changed the
                    ' row between them.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodCategoryColumn),String)
                Catch e As InvalidCastException
                    ' The & joins the two literal pieces into one message string; the split is
                    ' layout only and does not change the text.
                    Throw New StrongTypingException("The value for column 'ClientMethodCategory' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodCategoryColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodCode() As String
            Get
                Try 
                    ' The message always says DBNull, even when the InvalidCastException came from
                    ' some other value that would not convert. The InnerException keeps the real
                    ' cause, so check it when the message seems wrong.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodCode' in table 'PrepPlusCleanCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodID() As String
            Get
                ' This getter has no Try block. A DBNull cell here surfaces as the raw
                ' InvalidCastException from CType, not StrongTypingException, so a caller that
                ' catches only StrongTypingException for empty cells will not catch this one.
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodIDColumn),String)
            End Get
            Set
                ' The setter matches the guarded properties: the value goes straight to the
                ' indexer, and any rejection comes from the column's own rules.
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodModificationDescription() As String
            Get
                Try 
                    ' This is one of the longest column names, but the mechanism is the same. The
                    ' cast fails only on values the runtime cannot turn into a String, and those
                    ' are reported as StrongTypingException.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodModificationDescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodModificationDescription' in table 'PrepPlusCleanCha"& _ 
                            "racteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodModificationID() As String
            Get
                Try 
                    ' Example: a row read from a source where ClientMethodModificationID was empty
                    ' holds DBNull, so this line throws. The catch turns that into
                    ' StrongTypingException whose message names this column and table.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodModificationIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodModificationID' in table 'PrepPlusCleanCharacteristi"& _ 
                            "cs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodModificationIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodName() As String
            Get
                Try 
                    ' Reads and writes for ClientMethodName work independently of the other
                    ' ClientMethod columns. Nothing here keeps them consistent with one another,
                    ' so setting one does not fill or clear the rest.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodName' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodSource() As String
            Get
                Try 
                    ' Read path for ClientMethodSource: indexer, then CType to String, with a
                    ' DBNull failure mapped to StrongTypingException.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodSourceColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodSource' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodSourceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodType() As String
            Get
                Try 
                    ' ClientMethodType follows the same read path, and its empty cells are
                    ' reported the same way.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodType' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodVersion() As String
            Get
                Try 
                    ' Although the column is called a version, it is read as a String. No numeric
                    ' parsing or ordering is applied, so values compare only as text.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodVersionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientMethodVersion' in table 'PrepPlusCleanCharacteristics' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    ' Each ClientName read is a fresh indexer lookup keyed by the column object,
                    ' not by its name, so renaming the column in the table does not break this
                    ' accessor.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientName' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientSampleID() As String
            Get
                ' Like ClientMethodID, this getter has no Try block. An empty ClientSampleID cell
                ' throws InvalidCastException directly rather than StrongTypingException.
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.ClientSampleIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.ClientSampleIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedDate() As Date
            Get
                Try 
                    ' Date is a value type, so the getter has no null to return for an empty cell.
                    ' A DBNull therefore fails the cast and becomes StrongTypingException rather
                    ' than yielding some default date.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.CollectedDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedDate' in table 'PrepPlusCleanCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' The Date is boxed into the cell. Assigning Nothing to a Date gives its minimum
                ' value, which is stored as a real date, so this setter cannot clear the cell back
                ' to DBNull.
                Me(Me.tablePrepPlusCleanCharacteristics.CollectedDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedEndDate() As Date
            Get
                Try 
                    ' CollectedEndDate is read on its own, and these accessors do not check it
                    ' against CollectedDate. An end before the start is stored and returned as
                    ' given.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.CollectedEndDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CollectedEndDate' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' The same boxing applies as for CollectedDate: the column's DataType must accept
                ' a Date, or the indexer throws ArgumentException.
                Me(Me.tablePrepPlusCleanCharacteristics.CollectedEndDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    ' Free-text column. An empty string and DBNull are different here: an empty
                    ' string reads back as an empty string, while DBNull throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.CommentColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Comment' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.CommentColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As String
            Get
                Try 
                    ' Composite is read as a String like the other text columns. No interpretation
                    ' of its content happens in this accessor.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.CompositeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Composite' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.CompositeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoolerID() As String
            Get
                Try 
                    ' CoolerID is read the same way. A DBNull value raises StrongTypingException
                    ' naming 'CoolerID'.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.CoolerIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CoolerID' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.CoolerIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustodyID() As String
            Get
                Try 
                    ' CustodyID follows the guarded pattern, so callers see StrongTypingException
                    ' rather than InvalidCastException on an empty cell.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.CustodyIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CustodyID' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.CustodyIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentBatch() As String
            Get
                Try 
                    ' Reading EquipmentBatch uses the same indexer-and-cast path. It is
                    ' independent of MethodBatch and LabReportingBatch, which have their own
                    ' columns.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.EquipmentBatchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EquipmentBatch' in table 'PrepPlusCleanCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.EquipmentBatchColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Filtered() As String
            Get
                ' This getter has no Try block. A DBNull cell in Filtered propagates as
                ' InvalidCastException, unlike most text columns in this row.
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.FilteredColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.FilteredColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContract() As String
            Get
                Try 
                    ' LabContract read path: an empty cell throws StrongTypingException naming
                    ' 'LabContract', with the cast failure kept as its InnerException.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabContractColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabContract' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabContractColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabContractModificationDescriptionColumn),String)
                Catch e As InvalidCastException
                    ' This concatenated message is long, but only the column name differs from the
                    ' other handlers. Code that parses these messages should rely on the exception
                    ' type rather than the text.
                    Throw New StrongTypingException("The value for column 'LabContractModificationDescription' in table 'PrepPlusCleanChara"& _ 
                            "cteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabContractModificationDescriptionColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationID() As String
            Get
                Try 
                    ' Same guarded read as the description column above. The ID and description
                    ' are separate cells, and neither accessor updates the other.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabContractModificationIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabContractModificationID' in table 'PrepPlusCleanCharacteristics"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabContractModificationIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabID() As String
            Get
                ' LabID has no Try block, so reading an empty LabID cell throws the underlying
                ' InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodID() As String
            Get
                Try 
                    ' LabMethodID uses the guarded pattern, unlike ClientMethodID, which throws
                    ' the raw cast exception on DBNull.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabMethodIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabMethodID' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabMethodIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodName() As String
            Get
                Try 
                    ' LabMethodName read path: indexer, then cast, with DBNull reported as
                    ' StrongTypingException.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabMethodNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabMethodName' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabMethodNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabName() As String
            Get
                Try 
                    ' LabName is read through the same guarded pattern, and any failed conversion
                    ' is reported with the DBNull message.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabName' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReceiptDate() As Date
            Get
                Try 
                    ' Same handling as the collected dates: the boxed Date is unboxed, and an
                    ' empty cell throws because a Date cannot represent absence.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabReceiptDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabReceiptDate' in table 'PrepPlusCleanCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Writing the receipt date raises the table's change events like any other column.
                ' No comparison with the collected dates is made here.
                Me(Me.tablePrepPlusCleanCharacteristics.LabReceiptDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReportingBatch() As String
            Get
                Try 
                    ' LabReportingBatch is a plain String read; an empty cell raises
                    ' StrongTypingException naming this column.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabReportingBatchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabReportingBatch' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabReportingBatchColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabSampleID() As String
            Get
                Try 
                    ' LabSampleID is guarded, while ClientSampleID is not. The two sample
                    ' identifiers therefore throw different exception types when their cells are
                    ' empty.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LabSampleIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LabSampleID' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LabSampleIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationID() As String
            Get
                Try 
                    ' LocationID and LocationName are separate cells, and setting one never
                    ' changes the other.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LocationIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LocationID' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LocationIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationName() As String
            Get
                Try 
                    ' LocationName read: an empty cell throws StrongTypingException rather than
                    ' returning Nothing.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.LocationNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LocationName' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.LocationNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixID() As String
            Get
                ' MatrixID has no Try block, so an empty cell throws InvalidCastException
                ' directly. MatrixMedium below wraps the same failure as StrongTypingException.
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.MatrixIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.MatrixIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixMedium() As String
            Get
                Try 
                    ' MatrixMedium is read through the guarded pattern, so an empty cell gives
                    ' StrongTypingException naming 'MatrixMedium'.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.MatrixMediumColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MatrixMedium' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.MatrixMediumColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodBatch() As String
            Get
                Try 
                    ' MethodBatch is read the same way as the other batch columns, and an empty
                    ' cell is reported by the same exception type.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.MethodBatchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MethodBatch' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.MethodBatchColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCategory() As String
            Get
                Try 
                    ' Last accessor of the row. The same read-then-cast pattern applies, so an
                    ' empty MethodCategory cell surfaces as StrongTypingException.
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.MethodCategoryColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MethodCategory' in table 'PrepPlusCleanCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' As with every setter here, the value reaches the cell only if the column's rules
                ' accept it. A rejected value leaves the cell unchanged and throws from the
                ' indexer.
                Me(Me.tablePrepPlusCleanCharacteristics.MethodCategoryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
