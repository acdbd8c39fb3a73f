Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyDetermination' in table 'AnalysisAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyIntervalType' in table 'AnalysisAnalytes"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyLimitHigh' in table 'AnalysisAnalytes' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyLimitLow' in table 'AnalysisAnalytes' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyType' in table 'AnalysisAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_CountsUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_CountsUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUnits' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_CountsUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DetectorID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_DetectorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DetectorID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_DetectorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DetectorType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_DetectorTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DetectorType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_DetectorTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DilutionFactor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_DilutionFactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DilutionFactor' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_DilutionFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Efficiency() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_EfficiencyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Efficiency' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_EfficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_HeatedPurge() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_HeatedPurgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_HeatedPurge' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_HeatedPurgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Inclusion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_InclusionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Inclusion' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_InclusionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InjectionVolume() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_InjectionVolumeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InjectionVolume' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_InjectionVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InjectionVolumeUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_InjectionVolumeUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InjectionVolumeUnits' in table 'AnalysisAnalytes' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_InjectionVolumeUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InstrumentID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_InstrumentIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InstrumentID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_InstrumentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InterelementCorrection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_InterelementCorrectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InterelementCorrection' in table 'AnalysisAnalytes' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_InterelementCorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabAnalysisID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalytes.A_LabAnalysisIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_LabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabFileID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_LabFileIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabFileID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_LabFileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalytes.A_LabIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabMethodID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabMethodName' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabName' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodCode' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodModificationDescription' in table 'AnalysisAnalytes'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodModificationID' in table 'AnalysisAnalytes' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodName' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodSource' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodType' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodVersion' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_OriginalLabAnalysisID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_OriginalLabAnalysisIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_OriginalLabAnalysisID' in table 'AnalysisAnalytes' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_OriginalLabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PreparationBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_PreparationBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PreparationBatch' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_PreparationBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ProcedureID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_ProcedureIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ProcedureID' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_ProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ProcedureName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_ProcedureNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ProcedureName' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_ProcedureNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ReferenceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_ReferenceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ReferenceDate' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_ReferenceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ResultBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_ResultBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ResultBasis' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_ResultBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_RunBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalytes.A_RunBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_RunBatch' in table 'AnalysisAnalytes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalytes.A_RunBatchColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
