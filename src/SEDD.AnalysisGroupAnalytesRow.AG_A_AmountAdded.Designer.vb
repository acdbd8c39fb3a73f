Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AmountAdded() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AmountAddedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AmountAdded' in table 'AnalysisGroupAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AmountAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AmountAddedUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AmountAddedUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AmountAddedUnits' in table 'AnalysisGroupAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AmountAddedUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AmountAddedLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AmountAddedLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AmountAddedLocation' in table 'AnalysisGroupAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AmountAddedLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AnalyteGroupID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteGroupIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AnalyteGroupID' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AnalyteName' in table 'AnalysisGroupAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AnalyteNameContext() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteNameContextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AnalyteNameContext' in table 'AnalysisGroupAnalytes' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteNameContextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_AnalyteType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_AnalyteType' in table 'AnalysisGroupAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_AnalyteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_BiasErrorRatio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_BiasErrorRatioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_BiasErrorRatio' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_BiasErrorRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CalibrationBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CalibrationBasis' in table 'AnalysisGroupAnalytes' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CalibrationFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CalibrationFactor' in table 'AnalysisGroupAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CalibrationFactorUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationFactorUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CalibrationFactorUnits' in table 'AnalysisGroupAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationFactorUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CalibrationType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CalibrationType' in table 'AnalysisGroupAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CalibrationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CASRegistryNumber() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CASRegistryNumberColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CASRegistryNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ClientAnalyteID() As String
            Get
                Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ClientAnalyteIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ClientAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ClientAnalyteName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ClientAnalyteNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ClientAnalyteName' in table 'AnalysisGroupAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ClientAnalyteNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Coeffa0() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa0Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Coeffa0' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Coeffa1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Coeffa1' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Coeffa2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Coeffa2' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Coeffa3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Coeffa3' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_Coeffa3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CoeffOfDetermination() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CoeffOfDeterminationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CoeffOfDetermination' in table 'AnalysisGroupAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CoeffOfDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CoeffOfDeterminationLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CoeffOfDeterminationLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CoeffOfDeterminationLimitLow' in table 'AnalysisGroupAnal"& _ 
                            "ytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CoeffOfDeterminationLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CoeffOfDeterminationLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CoeffOfDeterminationLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CoeffOfDeterminationLimitType' in table 'AnalysisGroupAn"& _ 
                            "alytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CoeffOfDeterminationLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Comment' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CorrelationCoeff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CorrelationCoeffColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CorrelationCoeff' in table 'AnalysisGroupAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CorrelationCoeffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CorrelationCoeffLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CorrelationCoeffLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CorrelationCoeffLimitLow' in table 'AnalysisGroupAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CorrelationCoeffLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CorrelationCoeffLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CorrelationCoeffLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CorrelationCoeffLimitType' in table 'AnalysisGroupAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CorrelationCoeffLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Counts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Counts' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertainty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertainty' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertaintyConfidenceLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyConfidenceLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertaintyConfidenceLevel' in table 'AnalysisGrou"& _ 
                            "pAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertaintyDetermination' in table 'AnalysisGroupA"& _ 
                            "nalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertaintyIntervalType' in table 'AnalysisGroupAna"& _ 
                            "lytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertaintyLimitHigh' in table 'AnalysisGroupAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertaintyLimitLow' in table 'AnalysisGroupAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUncertaintyType' in table 'AnalysisGroupAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUncertaintyTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
