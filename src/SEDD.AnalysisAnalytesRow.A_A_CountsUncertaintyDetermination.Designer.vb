Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertaintyDetermination' in table 'AnalysisAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertaintyIntervalType' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertaintyLimitHigh' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertaintyLimitLow' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUncertaintyType' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_CountsUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_CountsUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_CountsUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_CountsUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_DetectionLimit() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_DetectionLimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_DetectionLimit' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_DetectionLimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_DetectionLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_DetectionLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_DetectionLimitType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_DetectionLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_DetectionLimitUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_DetectionLimitUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_DetectionLimitUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_DetectionLimitUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_DifferenceErrorRatio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_DifferenceErrorRatioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_DifferenceErrorRatio' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_DifferenceErrorRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResult() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResult' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertainty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertainty' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyConfidenceLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyConfidenceLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyConfidenceLevel' in table 'Analysi"& _ 
                            "sAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyDetermination' in table 'AnalysisAna"& _ 
                            "lytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyIntervalType' in table 'AnalysisAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyLimitHigh' in table 'AnalysisAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyLimitLow' in table 'AnalysisAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyType' in table 'AnalysisAnalytes' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUncertaintyUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUncertaintyUnits' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUncertaintyUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ExpectedResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ExpectedResultUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ExpectedResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_IntermediateResult() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_IntermediateResult' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_IntermediateResultLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_IntermediateResultLimitHigh' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_IntermediateResultLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_IntermediateResultLimitLow' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_IntermediateResultLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_IntermediateResultLimitType' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_IntermediateResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_IntermediateResultUnits' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_IntermediateResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_LabAnalyteID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_LabAnalyteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_LabAnalyteID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_LabAnalyteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_LabQualifiers() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_LabQualifiersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_LabQualifiers' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_LabQualifiersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_LotNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_LotNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_LotNumber' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_LotNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Mass() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MassColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Mass' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MassLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MassLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MassLimitHigh' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MassLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MassLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MassLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MassLimitLow' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MassLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MassLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MassLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MassLimitType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MassLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MassUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MassUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MassUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MassUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_MeanCalibrationFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_MeanCalibrationFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_MeanCalibrationFactor' in table 'AnalysisAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_MeanCalibrationFactorColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
