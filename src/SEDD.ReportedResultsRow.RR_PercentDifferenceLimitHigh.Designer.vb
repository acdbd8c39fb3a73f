Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportedResultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentDifferenceLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentDifferenceLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentDifferenceLimitHigh' in table 'ReportedResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentDifferenceLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentDifferenceLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentDifferenceLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentDifferenceLimitLow' in table 'ReportedResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentDifferenceLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentDifferenceLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentDifferenceLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentDifferenceLimitType' in table 'ReportedResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentDifferenceLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentRecovery() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentRecoveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentRecovery' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentRecoveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentRecoveryLimitHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentRecoveryLimitHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentRecoveryLimitHigh' in table 'ReportedResults' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentRecoveryLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentRecoveryLimitLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentRecoveryLimitLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentRecoveryLimitLow' in table 'ReportedResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentRecoveryLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentRecoveryLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentRecoveryLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentRecoveryLimitType' in table 'ReportedResults' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentRecoveryLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentRecoveryType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentRecoveryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentRecoveryType' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentRecoveryTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_QuantitationLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_QuantitationLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_QuantitationLimit' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_QuantitationLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_QuantitationLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_QuantitationLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_QuantitationLimitType' in table 'ReportedResults' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_QuantitationLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_QuantitationLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_QuantitationLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_QuantitationLimitUnits' in table 'ReportedResults' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_QuantitationLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ReportingLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ReportingLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ReportingLimit' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ReportingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ReportingLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ReportingLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ReportingLimitType' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ReportingLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ReportingLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ReportingLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ReportingLimitUnits' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ReportingLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_Result' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultLimitHigh' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultLimitLow' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultLimitType' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultType() As String
            Get
                Return CType(Me(Me.tableReportedResults.RR_ResultTypeColumn),String)
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertainty() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertainty' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyConfidenceLevel() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyConfidenceLevelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyConfidenceLevel' in table 'ReportedResults'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyDetermination' in table 'ReportedResults' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyIntervalType' in table 'ReportedResults' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyLimitHigh' in table 'ReportedResults' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyLimitLow' in table 'ReportedResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyType' in table 'ReportedResults' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUncertaintyUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUncertaintyUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUncertaintyUnits' in table 'ReportedResults' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUncertaintyUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ResultUnits' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_RetentionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_RetentionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_RetentionTime' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_RetentionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_RetentionTimeUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_RetentionTimeUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_RetentionTimeUnits' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_RetentionTimeUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_RPD() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_RPDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_RPD' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_RPDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_RPDLimitHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_RPDLimitHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_RPDLimitHigh' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_RPDLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_RPDLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_RPDLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_RPDLimitType' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_RPDLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_RPDType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_RPDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_RPDType' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_RPDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBottlesNull() As Boolean
            Return Me.IsNull(Me.tableReportedResults.BottlesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBottlesNull()
            Me(Me.tableReportedResults.BottlesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBottleTypeNull() As Boolean
            Return Me.IsNull(Me.tableReportedResults.BottleTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBottleTypeNull()
            Me(Me.tableReportedResults.BottleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tableReportedResults.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientIDNull()
            Me(Me.tableReportedResults.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientMethodCategoryNull() As Boolean
            Return Me.IsNull(Me.tableReportedResults.ClientMethodCategoryColumn)
        End Function
        
    End Class
    
End Class
