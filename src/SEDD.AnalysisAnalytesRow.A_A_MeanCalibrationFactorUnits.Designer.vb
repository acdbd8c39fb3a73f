Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MeanCalibrationFactorUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MeanCalibrationFactorUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MeanCalibrationFactorUnits' in table 'AnalysisAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MeanCalibrationFactorUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MeanRRF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MeanRRFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MeanRRF' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MeanRRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MeanRRFLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MeanRRFLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MeanRRFLimitLow' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MeanRRFLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MeanRRFLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MeanRRFLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MeanRRFLimitType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MeanRRFLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PeakID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PeakIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PeakID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PeakIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentBreakdown() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentBreakdownColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentBreakdown' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentBreakdownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentBreakdownLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentBreakdownLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentBreakdownLimitHigh' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentBreakdownLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentBreakdownLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentBreakdownLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentBreakdownLimitType' in table 'AnalysisAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentBreakdownLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentDifference() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentDifference' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentDifferenceLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentDifferenceLimitHigh' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentDifferenceLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentDifferenceLimitLow' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentDifferenceLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentDifferenceLimitType' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentDifferenceLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentMatch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentMatchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentMatch' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRecovery() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRecovery' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRecoveryLimitHigh() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryLimitHighColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRecoveryLimitHigh' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRecoveryLimitLow() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryLimitLowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRecoveryLimitLow' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRecoveryLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRecoveryLimitType' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRecoveryType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRecoveryType' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRecoveryTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRSD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRSDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRSD' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRSDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRSDLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRSDLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRSDLimitHigh' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRSDLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRSDLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRSDLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRSDLimitLow' in table 'AnalysisAnalytes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRSDLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_PercentRSDLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PercentRSDLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_PercentRSDLimitType' in table 'AnalysisAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PercentRSDLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_QuantitationBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_QuantitationBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_QuantitationBasis' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_QuantitationBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_QuantitationLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_QuantitationLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_QuantitationLimit' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_QuantitationLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_QuantitationLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_QuantitationLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_QuantitationLimitType' in table 'AnalysisAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_QuantitationLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_QuantitationLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_QuantitationLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_QuantitationLimitUnits' in table 'AnalysisAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_QuantitationLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ReportingLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ReportingLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ReportingLimit' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ReportingLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ReportingLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ReportingLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ReportingLimitType' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ReportingLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ReportingLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ReportingLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ReportingLimitUnits' in table 'AnalysisAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ReportingLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Response() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResponseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Response' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResponseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResponseLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResponseLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResponseLimitHigh' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResponseLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResponseLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResponseLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResponseLimitLow' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResponseLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResponseLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResponseLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResponseLimitType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResponseLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResponseUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResponseUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResponseUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResponseUnitsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
