Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InjectionVolume() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_InjectionVolumeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InjectionVolume' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_InjectionVolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InjectionVolumeUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_InjectionVolumeUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InjectionVolumeUnits' in table 'PrepPlusCleanCharacterist"& _ 
                            "ics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_InjectionVolumeUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InstrumentID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_InstrumentIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InstrumentID' in table 'PrepPlusCleanCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_InstrumentIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_InterelementCorrection() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_InterelementCorrectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_InterelementCorrection' in table 'PrepPlusCleanCharacter"& _ 
                            "istics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_InterelementCorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabAnalysisID() As String
            Get
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_LabAnalysisIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_LabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabFileID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_LabFileIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabFileID' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_LabFileIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabID() As String
            Get
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_LabIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabMethodID' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabMethodName' in table 'PrepPlusCleanCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_LabName' in table 'PrepPlusCleanCharacteristics' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodCode' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodID' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodModificationDescription' in table 'PrepPlusCleanChar"& _ 
                            "acteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodModificationID' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodName' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodSource' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodType' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_MethodVersion' in table 'PrepPlusCleanCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_OriginalLabAnalysisID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_OriginalLabAnalysisIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_OriginalLabAnalysisID' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_OriginalLabAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PreparationBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PreparationBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PreparationBatch' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PreparationBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ProcedureID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ProcedureIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ProcedureID' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ProcedureIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ProcedureName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ProcedureNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ProcedureName' in table 'PrepPlusCleanCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ProcedureNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ReferenceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ReferenceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ReferenceDate' in table 'PrepPlusCleanCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ReferenceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ResultBasis() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ResultBasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ResultBasis' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ResultBasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_RunBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_RunBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_RunBatch' in table 'PrepPlusCleanCharacteristics' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_RunBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_SampleAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_SampleAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_SampleAmount' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_SampleAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_SampleAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_SampleAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_SampleAmountUnits' in table 'PrepPlusCleanCharacteristics"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_SampleAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Temperature() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_TemperatureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Temperature' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_TemperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_TemperatureUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_TemperatureUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_TemperatureUnits' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_TemperatureUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Wavelength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_WavelengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Wavelength' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_WavelengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_WavelengthUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_WavelengthUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_WavelengthUnits' in table 'PrepPlusCleanCharacteristics' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_WavelengthUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Yield() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_YieldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Yield' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_YieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_AliquotAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_AliquotAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_AliquotAmount' in table 'PrepPlusCleanCharacteristics' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_AliquotAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_AliquotAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_AliquotAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_AliquotAmountUnits' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_AliquotAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_Analyst() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_AnalystColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_Analyst' in table 'PrepPlusCleanCharacteristics' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_AnalystColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
