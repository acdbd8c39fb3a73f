Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MeanRRFLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanRRFLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MeanRRFLimitLow' in table 'AnalysisGroupAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanRRFLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MeanRRFLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanRRFLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MeanRRFLimitType' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanRRFLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PeakID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PeakIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PeakID' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PeakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentBreakdown() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentBreakdownColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentBreakdown' in table 'AnalysisGroupAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentBreakdownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentBreakdownLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentBreakdownLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentBreakdownLimitHigh' in table 'AnalysisGroupAnalyt"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentBreakdownLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentBreakdownLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentBreakdownLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentBreakdownLimitType' in table 'AnalysisGroupAnalyt"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentBreakdownLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentDifference() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentDifference' in table 'AnalysisGroupAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentDifferenceLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentDifferenceLimitHigh' in table 'AnalysisGroupAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentDifferenceLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentDifferenceLimitLow' in table 'AnalysisGroupAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentDifferenceLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentDifferenceLimitType' in table 'AnalysisGroupAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentDifferenceLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentMatch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentMatchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentMatch' in table 'AnalysisGroupAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRecovery() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRecovery' in table 'AnalysisGroupAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRecoveryLimitHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryLimitHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRecoveryLimitHigh' in table 'AnalysisGroupAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRecoveryLimitLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryLimitLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRecoveryLimitLow' in table 'AnalysisGroupAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRecoveryLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRecoveryLimitType' in table 'AnalysisGroupAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRecoveryType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRecoveryType' in table 'AnalysisGroupAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRecoveryTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRSD' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRSDLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRSDLimitHigh' in table 'AnalysisGroupAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRSDLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRSDLimitLow' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_PercentRSDLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_PercentRSDLimitType' in table 'AnalysisGroupAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_PercentRSDLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_QuantitationBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_QuantitationBasis' in table 'AnalysisGroupAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_QuantitationLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_QuantitationLimit' in table 'AnalysisGroupAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_QuantitationLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_QuantitationLimitType' in table 'AnalysisGroupAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_QuantitationLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_QuantitationLimitUnits' in table 'AnalysisGroupAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_QuantitationLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ReportingLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ReportingLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ReportingLimit' in table 'AnalysisGroupAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ReportingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ReportingLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ReportingLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ReportingLimitType' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ReportingLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ReportingLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ReportingLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ReportingLimitUnits' in table 'AnalysisGroupAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ReportingLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Response() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Response' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ResponseLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ResponseLimitHigh' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ResponseLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ResponseLimitLow' in table 'AnalysisGroupAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ResponseLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ResponseLimitType' in table 'AnalysisGroupAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ResponseUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ResponseUnits' in table 'AnalysisGroupAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ResponseUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Result' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ResultColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
