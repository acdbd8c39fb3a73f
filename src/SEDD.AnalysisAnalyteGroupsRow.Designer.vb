Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_StandardIDNull()
            Me(Me.tableAnalysisAnalytes.A_A_StandardIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA_A_StandardSourceNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.A_A_StandardSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_StandardSourceNull()
            Me(Me.tableAnalysisAnalytes.A_A_StandardSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA_A_TailingFactorNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.A_A_TailingFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_TailingFactorNull()
            Me(Me.tableAnalysisAnalytes.A_A_TailingFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA_A_TailingFactorLimitHighNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitHighColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_TailingFactorLimitHighNull()
            Me(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitHighColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA_A_TailingFactorLimitTypeNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_TailingFactorLimitTypeNull()
            Me(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA_A_WeightingFactorNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.A_A_WeightingFactorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_WeightingFactorNull()
            Me(Me.tableAnalysisAnalytes.A_A_WeightingFactorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsA_A_PeakNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.A_A_PeakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetA_A_PeakNull()
            Me(Me.tableAnalysisAnalytes.A_A_PeakColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AnalysisAnalyteGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnalysisAnalyteGroups As AnalysisAnalyteGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnalysisAnalyteGroups = CType(Me.Table,AnalysisAnalyteGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bottles() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.BottlesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bottles' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.BottlesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BottleType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.BottleTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BottleType' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.BottleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodCategory' in table 'AnalysisAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodCode' in table 'AnalysisAnalyteGroups' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodModificationDescription' in table 'AnalysisAnalyt"& _ 
                            "eGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodModificationID' in table 'AnalysisAnalyteGroups' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodName' in table 'AnalysisAnalyteGroups' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodSource' in table 'AnalysisAnalyteGroups' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodType' in table 'AnalysisAnalyteGroups' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientMethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodVersion' in table 'AnalysisAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientSampleID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.ClientSampleIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ClientSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.CollectedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedDate' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.CollectedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.CollectedEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedEndDate' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.CollectedEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.CompositeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoolerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.CoolerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoolerID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.CoolerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustodyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.CustodyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodyID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.CustodyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.EquipmentBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.EquipmentBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Filtered() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.FilteredColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.FilteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContract() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabContractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContract' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabContractModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContractModificationDescription' in table 'AnalysisAnalyteG"& _ 
                            "roups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabContractModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabContractModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContractModificationID' in table 'AnalysisAnalyteGroups' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabContractModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.LabIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabMethodID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabMethodName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabReceiptDate' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabReceiptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReportingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabReportingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabReportingBatch' in table 'AnalysisAnalyteGroups' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabReportingBatchColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
