Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HandlingCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PhaseAnalyzed() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.PhaseAnalyzedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhaseAnalyzed' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.PhaseAnalyzedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Preservative() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.PreservativeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Preservative' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.PreservativeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.ProjectIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ProjectIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProjectName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.ProjectNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ProjectNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.QCCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCCategory' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.QCCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCLinkage() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.QCLinkageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QCLinkage' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.QCLinkageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QCType() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.QCTypeColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.QCTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quarantine() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.QuarantineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quarantine' in table 'HandlingCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.QuarantineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SamplingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.SamplingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamplingBatch' in table 'HandlingCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.SamplingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShippingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.ShippingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingBatch' in table 'HandlingCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.ShippingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StorageBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.StorageBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageBatch' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.StorageBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_Analyst() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_AnalystColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_Analyst' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_AnalystColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_BottleID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_BottleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_BottleID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_BottleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_ClientMethodCode' in table 'HandlingCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodID() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodIDColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_ClientMethodModificationDescription' in table 'Handling"& _ 
                            "Characteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_ClientMethodModificationID' in table 'HandlingCharacteris"& _ 
                            "tics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_ClientMethodName' in table 'HandlingCharacteristics' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_ClientMethodSource' in table 'HandlingCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_ClientMethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_ClientMethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_ClientMethodVersion' in table 'HandlingCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_Comment' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_HandledDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_HandledDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_HandledDate' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_HandledDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_HandlingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_HandlingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_HandlingBatch' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_HandlingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_HandlingType() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_HandlingTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_HandlingType' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_HandlingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_InitialAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_InitialAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_InitialAmount' in table 'HandlingCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_InitialAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_InitialAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_InitialAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_InitialAmountUnits' in table 'HandlingCharacteristics' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_InitialAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_LabID() As String
            Get
                Return CType(Me(Me.tableHandlingCharacteristics.H_LabIDColumn),String)
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_LabMethodID' in table 'HandlingCharacteristics' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_LabMethodName' in table 'HandlingCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_LabName' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_MethodCode' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_MethodID' in table 'HandlingCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_MethodModificationDescription' in table 'HandlingCharact"& _ 
                            "eristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_MethodModificationID' in table 'HandlingCharacteristics' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_MethodName' in table 'HandlingCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H_MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableHandlingCharacteristics.H_MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H_MethodSource' in table 'HandlingCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableHandlingCharacteristics.H_MethodSourceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
