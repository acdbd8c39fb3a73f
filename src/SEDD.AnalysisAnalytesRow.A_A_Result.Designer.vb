Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Result() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Result' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultLimitHigh' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultLimitLow' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultLimitType' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultType() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultTypeColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertainty() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertainty' in table 'AnalysisAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyConfidenceLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyConfidenceLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyConfidenceLevel' in table 'AnalysisAn"& _ 
                            "alytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyDetermination' in table 'AnalysisAnaly"& _ 
                            "tes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyIntervalType' in table 'AnalysisAnalyte"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyLimitHigh' in table 'AnalysisAnalytes' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyLimitLow' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyType' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUncertaintyUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUncertaintyUnits' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUncertaintyUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_ResultUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_ResultUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_ResultUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_ResultUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RPD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RPDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RPD' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RPDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RPDLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RPDLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RPDLimitHigh' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RPDLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RPDLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RPDLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RPDLimitType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RPDLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RPDType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RPDTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RPDType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RPDTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RRF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RRFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RRF' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RRFLimitLow() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RRFLimitLowColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RRFLimitLow' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RRFLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_RRFLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_RRFLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_RRFLimitType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_RRFLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardConcentrationUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardConcentrationUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardConcentrationUnits' in table 'AnalysisAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardConcentrationUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardDeviation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardDeviationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardDeviation' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardDeviationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardDeviationUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardDeviationUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardDeviationUnits' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardDeviationUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardFinalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardFinalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardFinalAmount' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardFinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardFinalAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardFinalAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardFinalAmountUnits' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardFinalAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_StandardSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_StandardSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_StandardSource' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_StandardSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_TailingFactor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_TailingFactorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_TailingFactor' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_TailingFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_TailingFactorLimitHigh() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitHighColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_TailingFactorLimitHigh' in table 'AnalysisAnalytes' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_TailingFactorLimitType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_TailingFactorLimitType' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_TailingFactorLimitTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_WeightingFactor() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_WeightingFactorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_WeightingFactor' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_WeightingFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_A_Peak() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_A_PeakColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_A_Peak' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_A_PeakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBottlesNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.BottlesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBottlesNull()
            Me(Me.tableAnalysisAnalytes.BottlesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBottleTypeNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.BottleTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBottleTypeNull()
            Me(Me.tableAnalysisAnalytes.BottleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsClientIDNull() As Boolean
            Return Me.IsNull(Me.tableAnalysisAnalytes.ClientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetClientIDNull()
            Me(Me.tableAnalysisAnalytes.ClientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
