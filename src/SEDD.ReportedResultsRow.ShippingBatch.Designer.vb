Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportedResultsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShippingBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.ShippingBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingBatch' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.ShippingBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.SiteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteName' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.SiteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StorageBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.StorageBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StorageBatch' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.StorageBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_AnalysisGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_AnalysisGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_AnalysisGroupID' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_AnalysisGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_AnalyteGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_AnalyteGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_AnalyteGroupID' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_AnalyteGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_AnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_AnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_AnalyteName' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_AnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_AnalyteNameContext() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_AnalyteNameContextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_AnalyteNameContext' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_AnalyteNameContextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_AnalyteType() As String
            Get
                Return CType(Me(Me.tableReportedResults.RR_AnalyteTypeColumn),String)
            End Get
            Set
                Me(Me.tableReportedResults.RR_AnalyteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_BiasErrorRatio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_BiasErrorRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_BiasErrorRatio' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_BiasErrorRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_CASRegistryNumber() As String
            Get
                Return CType(Me(Me.tableReportedResults.RR_CASRegistryNumberColumn),String)
            End Get
            Set
                Me(Me.tableReportedResults.RR_CASRegistryNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ClientAnalyteID() As String
            Get
                Return CType(Me(Me.tableReportedResults.RR_ClientAnalyteIDColumn),String)
            End Get
            Set
                Me(Me.tableReportedResults.RR_ClientAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ClientAnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ClientAnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ClientAnalyteName' in table 'ReportedResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ClientAnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ClientDetectionLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ClientDetectionLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ClientDetectionLimit' in table 'ReportedResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ClientDetectionLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ClientDetectionLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ClientDetectionLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ClientDetectionLimitUnits' in table 'ReportedResults' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ClientDetectionLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ClientQuantitationLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ClientQuantitationLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ClientQuantitationLimit' in table 'ReportedResults' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ClientQuantitationLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ClientQuantitationLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ClientQuantitationLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ClientQuantitationLimitUnits' in table 'ReportedResults"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ClientQuantitationLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_Comment' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_DetectionLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_DetectionLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_DetectionLimit' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_DetectionLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_DetectionLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_DetectionLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_DetectionLimitType' in table 'ReportedResults' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_DetectionLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_DetectionLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_DetectionLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_DetectionLimitUnits' in table 'ReportedResults' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_DetectionLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_DifferenceErrorRatio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_DifferenceErrorRatioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_DifferenceErrorRatio' in table 'ReportedResults' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_DifferenceErrorRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResult() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResult' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertainty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertainty' in table 'ReportedResults' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyConfidenceLevel() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyConfidenceLevelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyConfidenceLevel' in table 'Rep"& _ 
                            "ortedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyDetermination' in table 'Report"& _ 
                            "edResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyIntervalType' in table 'Report"& _ 
                            "edResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyLimitHigh' in table 'ReportedRe"& _ 
                            "sults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyLimitLow' in table 'ReportedResu"& _ 
                            "lts' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyType' in table 'ReportedResults"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUncertaintyUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUncertaintyUnits' in table 'ReportedResult"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUncertaintyUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_ExpectedResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_ExpectedResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_ExpectedResultUnits' in table 'ReportedResults' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_ExpectedResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_LabAnalysisID() As String
            Get
                Return CType(Me(Me.tableReportedResults.RR_LabAnalysisIDColumn),String)
            End Get
            Set
                Me(Me.tableReportedResults.RR_LabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_LabAnalyteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_LabAnalyteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_LabAnalyteID' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_LabAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_LabQualifiers() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_LabQualifiersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_LabQualifiers' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_LabQualifiersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_LabResultStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_LabResultStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_LabResultStatus' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_LabResultStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PeakID() As String
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PeakIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PeakID' in table 'ReportedResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PeakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RR_PercentDifference() As Double
            Get
                Try 
                    Return CType(Me(Me.tableReportedResults.RR_PercentDifferenceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RR_PercentDifference' in table 'ReportedResults' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableReportedResults.RR_PercentDifferenceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
