Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalyteGroupsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodName' in table 'AnalysisGroupAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodSource' in table 'AnalysisGroupAnalyteGroups' is" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodType' in table 'AnalysisGroupAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodVersion' in table 'AnalysisGroupAnalyteGroups' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalClientSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.OriginalClientSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalClientSampleID' in table 'AnalysisGroupAnalyteGro"& _ 
                            "ups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.OriginalClientSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OriginalLabSampleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.OriginalLabSampleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalLabSampleID' in table 'AnalysisGroupAnalyteGroups"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.OriginalLabSampleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhaseAnalyzed() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.PhaseAnalyzedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhaseAnalyzed' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.PhaseAnalyzedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Preservative() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.PreservativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preservative' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.PreservativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ProjectIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectID' in table 'AnalysisGroupAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ProjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectName' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.QCCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCCategory' in table 'AnalysisGroupAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.QCCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCLinkage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.QCLinkageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCLinkage' in table 'AnalysisGroupAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.QCLinkageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCType() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.QCTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.QCTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quarantine() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.QuarantineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarantine' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.QuarantineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamplingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.SamplingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamplingBatch' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.SamplingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShippingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.ShippingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingBatch' in table 'AnalysisGroupAnalyteGroups' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.ShippingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'AnalysisGroupAnalyteGroups' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'AnalysisGroupAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StorageBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.StorageBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageBatch' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.StorageBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AnalysisGroupID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AnalysisGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AnalysisGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AnalysisType() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AnalysisTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AnalysisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_Comment' in table 'AnalysisGroupAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_AnalyteGroupID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_AnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_AnalyteName' in table 'AnalysisGroupAnalyteGroups"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_AnalyteNameContext() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteNameContextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_AnalyteNameContext' in table 'AnalysisGroupAnalyte"& _ 
                            "Groups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteNameContextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_AnalyteType() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_AnalyteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_CASRegistryNumber() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_CASRegistryNumberColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_CASRegistryNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_ClientAnalyteID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ClientAnalyteIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ClientAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_ClientAnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ClientAnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_ClientAnalyteName' in table 'AnalysisGroupAnalyteG"& _ 
                            "roups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ClientAnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_Comment' in table 'AnalysisGroupAnalyteGroups' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_LabAnalyteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_LabAnalyteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_LabAnalyteID' in table 'AnalysisGroupAnalyteGroups'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_LabAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_LabQualifiers() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_LabQualifiersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_LabQualifiers' in table 'AnalysisGroupAnalyteGroups"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_LabQualifiersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_Result' in table 'AnalysisGroupAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_ResultType() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ResultTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ResultTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_AG_ResultUncertainty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ResultUncertaintyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_AG_ResultUncertainty' in table 'AnalysisGroupAnalyteGr"& _ 
                            "oups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalyteGroups.AG_AG_ResultUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBottlesNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisGroupAnalyteGroups.BottlesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBottlesNull()
            Me(Me.tableAnalysisGroupAnalyteGroups.BottlesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBottleTypeNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisGroupAnalyteGroups.BottleTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBottleTypeNull()
            Me(Me.tableAnalysisGroupAnalyteGroups.BottleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisGroupAnalyteGroups.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientIDNull()
            Me(Me.tableAnalysisGroupAnalyteGroups.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientMethodCategoryNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisGroupAnalyteGroups.ClientMethodCategoryColumn)
        End Function
        
    End Class
    
End Class
