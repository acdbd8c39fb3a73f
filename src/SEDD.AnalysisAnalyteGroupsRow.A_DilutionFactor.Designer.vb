Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalyteGroupsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DilutionFactor() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_DilutionFactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DilutionFactor' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_DilutionFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Efficiency() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_EfficiencyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Efficiency' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_EfficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_HeatedPurge() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_HeatedPurgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_HeatedPurge' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_HeatedPurgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Inclusion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_InclusionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Inclusion' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_InclusionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InjectionVolume() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_InjectionVolumeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InjectionVolume' in table 'AnalysisAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_InjectionVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InjectionVolumeUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_InjectionVolumeUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InjectionVolumeUnits' in table 'AnalysisAnalyteGroups' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_InjectionVolumeUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InstrumentID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_InstrumentIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InstrumentID' in table 'AnalysisAnalyteGroups' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_InstrumentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InterelementCorrection() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_InterelementCorrectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InterelementCorrection' in table 'AnalysisAnalyteGroups'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_InterelementCorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabAnalysisID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.A_LabAnalysisIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_LabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabFileID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_LabFileIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabFileID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_LabFileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.A_LabIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabMethodID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabMethodName' in table 'AnalysisAnalyteGroups' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodCode' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodModificationDescription' in table 'AnalysisAnalyteG"& _ 
                            "roups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodModificationID' in table 'AnalysisAnalyteGroups' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodSource' in table 'AnalysisAnalyteGroups' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodType' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodVersion' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_OriginalLabAnalysisID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_OriginalLabAnalysisIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_OriginalLabAnalysisID' in table 'AnalysisAnalyteGroups' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_OriginalLabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PreparationBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_PreparationBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PreparationBatch' in table 'AnalysisAnalyteGroups' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_PreparationBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ProcedureID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ProcedureIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ProcedureID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_ProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ProcedureName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ProcedureNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ProcedureName' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_ProcedureNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ReferenceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ReferenceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ReferenceDate' in table 'AnalysisAnalyteGroups' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_ReferenceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ResultBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ResultBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ResultBasis' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_ResultBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_RunBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_RunBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_RunBatch' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_RunBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_SampleAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_SampleAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_SampleAmount' in table 'AnalysisAnalyteGroups' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_SampleAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_SampleAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_SampleAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_SampleAmountUnits' in table 'AnalysisAnalyteGroups' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_SampleAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Temperature() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_TemperatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Temperature' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_TemperatureUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_TemperatureUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_TemperatureUnits' in table 'AnalysisAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_TemperatureUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Wavelength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_WavelengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Wavelength' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_WavelengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_WavelengthUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_WavelengthUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_WavelengthUnits' in table 'AnalysisAnalyteGroups' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_WavelengthUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Yield() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_YieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Yield' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_YieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_AG_AnalyteGroupID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AG_AnalyteGroupIDColumn),String)
            End Get
            Set
                Me(Me.tableAnalysisAnalyteGroups.A_AG_AnalyteGroupIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
