Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalyteGroupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableAnalysisGroupAnalyteGroups As AnalysisGroupAnalyteGroupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnalysisGroupAnalyteGroups = CType(Me.Table,AnalysisGroupAnalyteGroupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodModificationDescription' in table 'AnalysisGroupAn"& _ 
                            "alyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodModificationID' in table 'AnalysisGroupAnalyteGrou"& _ 
                            "ps' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodName' in table 'AnalysisGroupAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodSource' in table 'AnalysisGroupAnalyteGroups' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodType' in table 'AnalysisGroupAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientMethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientMethodVersion' in table 'AnalysisGroupAnalyteGroups' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientSampleID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ClientSampleIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ClientSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.CollectedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedDate' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.CollectedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CollectedEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.CollectedEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectedEndDate' in table 'AnalysisGroupAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.CollectedEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.CompositeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CoolerID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.CoolerIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoolerID' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.CoolerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CustodyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.CustodyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustodyID' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.CustodyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EquipmentBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.EquipmentBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EquipmentBatch' in table 'AnalysisGroupAnalyteGroups' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.EquipmentBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Filtered() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.FilteredColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.FilteredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContract() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabContractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContract' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabContractModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContractModificationDescription' in table 'AnalysisGroupAna"& _ 
                            "lyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabContractModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabContractModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabContractModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabContractModificationID' in table 'AnalysisGroupAnalyteGroup"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabContractModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabMethodID' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabMethodName' in table 'AnalysisGroupAnalyteGroups' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabName' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReceiptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabReceiptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabReceiptDate' in table 'AnalysisGroupAnalyteGroups' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabReceiptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabReportingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabReportingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabReportingBatch' in table 'AnalysisGroupAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabReportingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LabSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabSampleID' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LabSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationID' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.LocationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationName' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.LocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MatrixIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MatrixIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixMedium() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MatrixMediumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixMedium' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MatrixMediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodBatch' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodCategory' in table 'AnalysisGroupAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodCode' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodID' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodLevel' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodModificationDescription' in table 'AnalysisGroupAnalyteGr"& _ 
                            "oups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodModificationID' in table 'AnalysisGroupAnalyteGroups' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodModificationIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
