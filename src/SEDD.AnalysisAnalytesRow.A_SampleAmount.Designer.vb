Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_SampleAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_SampleAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_SampleAmount' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_SampleAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_SampleAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_SampleAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_SampleAmountUnits' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_SampleAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Temperature() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_TemperatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Temperature' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_TemperatureUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_TemperatureUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_TemperatureUnits' in table 'AnalysisAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_TemperatureUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Wavelength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_WavelengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Wavelength' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_WavelengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_WavelengthUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_WavelengthUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_WavelengthUnits' in table 'AnalysisAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_WavelengthUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Yield() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_YieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Yield' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_YieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AmountAdded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_AmountAddedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_AmountAdded' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AmountAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AmountAddedUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_AmountAddedUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_AmountAddedUnits' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AmountAddedUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AmountAddedLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_AmountAddedLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_AmountAddedLocation' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AmountAddedLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AnalyteGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_AnalyteGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_AnalyteGroupID' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AnalyteGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_AnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_AnalyteName' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AnalyteNameContext() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_AnalyteNameContextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_AnalyteNameContext' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AnalyteNameContextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_AnalyteType() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalytes.A_A_AnalyteTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_AnalyteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_BiasErrorRatio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_BiasErrorRatioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_BiasErrorRatio' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_BiasErrorRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CalibrationBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CalibrationBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CalibrationBasis' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CalibrationBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CalibrationFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CalibrationFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CalibrationFactor' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CalibrationFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CalibrationFactorUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CalibrationFactorUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CalibrationFactorUnits' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CalibrationFactorUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CalibrationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CalibrationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CalibrationType' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CalibrationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CASRegistryNumber() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalytes.A_A_CASRegistryNumberColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CASRegistryNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ClientAnalyteID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalytes.A_A_ClientAnalyteIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ClientAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ClientAnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ClientAnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ClientAnalyteName' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ClientAnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Coeffa0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_Coeffa0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Coeffa0' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_Coeffa0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Coeffa1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_Coeffa1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Coeffa1' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_Coeffa1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Coeffa2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_Coeffa2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Coeffa2' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_Coeffa2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Coeffa3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_Coeffa3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Coeffa3' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_Coeffa3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CoeffOfDetermination() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CoeffOfDeterminationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CoeffOfDetermination' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CoeffOfDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CoeffOfDeterminationLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CoeffOfDeterminationLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CoeffOfDeterminationLimitLow' in table 'AnalysisAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CoeffOfDeterminationLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CoeffOfDeterminationLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CoeffOfDeterminationLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CoeffOfDeterminationLimitType' in table 'AnalysisAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CoeffOfDeterminationLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Comment' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CorrelationCoeff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CorrelationCoeffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CorrelationCoeff' in table 'AnalysisAnalytes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CorrelationCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CorrelationCoeffLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CorrelationCoeffLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CorrelationCoeffLimitLow' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CorrelationCoeffLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CorrelationCoeffLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CorrelationCoeffLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CorrelationCoeffLimitType' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CorrelationCoeffLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Counts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Counts' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertainty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertainty' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertaintyConfidenceLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyConfidenceLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertaintyConfidenceLevel' in table 'AnalysisAnal"& _ 
                            "ytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
