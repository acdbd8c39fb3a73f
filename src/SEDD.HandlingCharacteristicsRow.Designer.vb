Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HandlingCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        Private tableHandlingCharacteristics As HandlingCharacteristicsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHandlingCharacteristics = CType(Me.Table,HandlingCharacteristicsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.ClientMethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodType' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ClientMethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.ClientMethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodVersion' in table 'HandlingCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientSampleID() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.ClientSampleIDColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ClientSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.CollectedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedDate' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.CollectedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.CollectedEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedEndDate' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.CollectedEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.CompositeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoolerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.CoolerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoolerID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.CoolerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustodyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.CustodyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodyID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.CustodyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.EquipmentBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentBatch' in table 'HandlingCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.EquipmentBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Filtered() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.FilteredColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.FilteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContract() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabContractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContract' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabContractModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContractModificationDescription' in table 'HandlingCharact"& _ 
                            "eristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabContractModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabContractModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContractModificationID' in table 'HandlingCharacteristics"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabContractModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabID() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.LabIDColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabMethodID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabMethodName' in table 'HandlingCharacteristics' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabReceiptDate' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabReceiptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReportingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabReportingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabReportingBatch' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabReportingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LabSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabSampleID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LabSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.LocationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.LocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixID() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.MatrixIDColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MatrixIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixMedium() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MatrixMediumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixMedium' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MatrixMediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodBatch' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodCategory' in table 'HandlingCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodCode' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodLevel' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodModificationDescription' in table 'HandlingCharacterist"& _ 
                            "ics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodModificationID' in table 'HandlingCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodSource' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodType' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalClientSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.OriginalClientSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalClientSampleID' in table 'HandlingCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.OriginalClientSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalLabSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.OriginalLabSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalLabSampleID' in table 'HandlingCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.OriginalLabSampleIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
