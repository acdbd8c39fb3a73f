Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_CountsUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_CountsUnits' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_CountsUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_DetectionLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_DetectionLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_DetectionLimit' in table 'AnalysisGroupAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_DetectionLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_DetectionLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_DetectionLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_DetectionLimitType' in table 'AnalysisGroupAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_DetectionLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_DetectionLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_DetectionLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_DetectionLimitUnits' in table 'AnalysisGroupAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_DetectionLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_DifferenceErrorRatio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_DifferenceErrorRatioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_DifferenceErrorRatio' in table 'AnalysisGroupAnalytes' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_DifferenceErrorRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Efficiency() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_EfficiencyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Efficiency' in table 'AnalysisGroupAnalytes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_EfficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResult() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResult' in table 'AnalysisGroupAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertainty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertainty' in table 'AnalysisGroupAnalyt"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyConfidenceLevel() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyConfidenceLevelColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyConfidenceLevel' in table 'Anal"& _ 
                            "ysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyDetermination' in table 'AnalysisG"& _ 
                            "roupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyIntervalType' in table 'AnalysisG"& _ 
                            "roupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyLimitHigh' in table 'AnalysisGrou"& _ 
                            "pAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyLimitLow' in table 'AnalysisGroup"& _ 
                            "Analytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyType' in table 'AnalysisGroupAnal"& _ 
                            "ytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUncertaintyUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUncertaintyUnits' in table 'AnalysisGroupAna"& _ 
                            "lytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUncertaintyUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_ExpectedResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_ExpectedResultUnits' in table 'AnalysisGroupAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_ExpectedResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Inclusion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_InclusionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Inclusion' in table 'AnalysisGroupAnalytes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_InclusionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_IntermediateResult() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_IntermediateResult' in table 'AnalysisGroupAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_IntermediateResultLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_IntermediateResultLimitHigh' in table 'AnalysisGroupAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_IntermediateResultLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_IntermediateResultLimitLow' in table 'AnalysisGroupAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_IntermediateResultLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_IntermediateResultLimitType' in table 'AnalysisGroupAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_IntermediateResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_IntermediateResultUnits' in table 'AnalysisGroupAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_IntermediateResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_LabAnalyteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_LabAnalyteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_LabAnalyteID' in table 'AnalysisGroupAnalytes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_LabAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_LabQualifiers() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_LabQualifiersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_LabQualifiers' in table 'AnalysisGroupAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_LabQualifiersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_LotNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_LotNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_LotNumber' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_LotNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_Mass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_Mass' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MassLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MassLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MassLimitHigh' in table 'AnalysisGroupAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MassLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MassLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MassLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MassLimitLow' in table 'AnalysisGroupAnalytes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MassLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MassLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MassLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MassLimitType' in table 'AnalysisGroupAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MassLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MassUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MassUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MassUnits' in table 'AnalysisGroupAnalytes' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MassUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MeanCalibrationFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanCalibrationFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MeanCalibrationFactor' in table 'AnalysisGroupAnalytes' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanCalibrationFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MeanCalibrationFactorUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanCalibrationFactorUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MeanCalibrationFactorUnits' in table 'AnalysisGroupAnalyt"& _ 
                            "es' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanCalibrationFactorUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AG_A_MeanRRF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanRRFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AG_A_MeanRRF' in table 'AnalysisGroupAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisGroupAnalytes.AG_A_MeanRRFColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
