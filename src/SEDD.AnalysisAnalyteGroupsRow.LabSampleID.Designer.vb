Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalyteGroupsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LabSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabSampleID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LabSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LocationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LocationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.LocationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.LocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.MatrixIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MatrixIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MatrixMedium() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MatrixMediumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatrixMedium' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MatrixMediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodCategory' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodCode' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodLevel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodLevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodLevel' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodModificationDescription' in table 'AnalysisAnalyteGroups' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodModificationID' in table 'AnalysisAnalyteGroups' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodSource' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodType' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalClientSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.OriginalClientSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalClientSampleID' in table 'AnalysisAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.OriginalClientSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalLabSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.OriginalLabSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalLabSampleID' in table 'AnalysisAnalyteGroups' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.OriginalLabSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhaseAnalyzed() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.PhaseAnalyzedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhaseAnalyzed' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.PhaseAnalyzedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Preservative() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.PreservativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preservative' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.PreservativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ProjectIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ProjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.QCCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCCategory' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.QCCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCLinkage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.QCLinkageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCLinkage' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.QCLinkageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCType() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.QCTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.QCTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quarantine() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.QuarantineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarantine' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.QuarantineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamplingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.SamplingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamplingBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.SamplingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShippingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.ShippingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.ShippingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StorageBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.StorageBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.StorageBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AliquotAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AliquotAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AliquotAmount' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AliquotAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AliquotAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AliquotAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AliquotAmountUnits' in table 'AnalysisAnalyteGroups' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AliquotAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AnalysisBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalysisBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalysisBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AnalysisBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AnalysisBatchEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalysisBatchEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalysisBatchEnd' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AnalysisBatchEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AnalysisDuration() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalysisDurationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalysisDuration' in table 'AnalysisAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AnalysisDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AnalysisDurationUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalysisDurationUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalysisDurationUnits' in table 'AnalysisAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AnalysisDurationUnitsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
