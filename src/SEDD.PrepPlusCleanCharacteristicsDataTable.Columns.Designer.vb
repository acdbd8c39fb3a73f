Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet

    Partial Public Class SamplePlusCharacteristicsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SEDD = New SEDD
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SamplePlusCharacteristicsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PrepPlusCleanCharacteristicsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnBottles As Global.System.Data.DataColumn

        Private columnBottleType As Global.System.Data.DataColumn

        Private columnClientID As Global.System.Data.DataColumn

        Private columnClientMethodCategory As Global.System.Data.DataColumn

        Private columnClientMethodCode As Global.System.Data.DataColumn

        Private columnClientMethodID As Global.System.Data.DataColumn

        Private columnClientMethodModificationDescription As Global.System.Data.DataColumn

        Private columnClientMethodModificationID As Global.System.Data.DataColumn

        Private columnClientMethodName As Global.System.Data.DataColumn

        Private columnClientMethodSource As Global.System.Data.DataColumn

        Private columnClientMethodType As Global.System.Data.DataColumn

        Private columnClientMethodVersion As Global.System.Data.DataColumn

        Private columnClientName As Global.System.Data.DataColumn

        Private columnClientSampleID As Global.System.Data.DataColumn

        Private columnCollectedDate As Global.System.Data.DataColumn

        Private columnCollectedEndDate As Global.System.Data.DataColumn

        Private columnComment As Global.System.Data.DataColumn

        Private columnComposite As Global.System.Data.DataColumn

        Private columnCoolerID As Global.System.Data.DataColumn

        Private columnCustodyID As Global.System.Data.DataColumn

        Private columnEquipmentBatch As Global.System.Data.DataColumn

        Private columnFiltered As Global.System.Data.DataColumn

        Private columnLabContract As Global.System.Data.DataColumn

        Private columnLabContractModificationDescription As Global.System.Data.DataColumn

        Private columnLabContractModificationID As Global.System.Data.DataColumn

        Private columnLabID As Global.System.Data.DataColumn

        Private columnLabMethodID As Global.System.Data.DataColumn

        Private columnLabMethodName As Global.System.Data.DataColumn

        Private columnLabName As Global.System.Data.DataColumn

        Private columnLabReceiptDate As Global.System.Data.DataColumn

        Private columnLabReportingBatch As Global.System.Data.DataColumn

        Private columnLabSampleID As Global.System.Data.DataColumn

        Private columnLocationID As Global.System.Data.DataColumn

        Private columnLocationName As Global.System.Data.DataColumn

        Private columnMatrixID As Global.System.Data.DataColumn

        Private columnMatrixMedium As Global.System.Data.DataColumn

        Private columnMethodBatch As Global.System.Data.DataColumn

        Private columnMethodCategory As Global.System.Data.DataColumn

        Private columnMethodCode As Global.System.Data.DataColumn

        Private columnMethodID As Global.System.Data.DataColumn

        Private columnMethodLevel As Global.System.Data.DataColumn

        Private columnMethodModificationDescription As Global.System.Data.DataColumn

        Private columnMethodModificationID As Global.System.Data.DataColumn

        Private columnMethodName As Global.System.Data.DataColumn

        Private columnMethodSource As Global.System.Data.DataColumn

        Private columnMethodType As Global.System.Data.DataColumn

        Private columnMethodVersion As Global.System.Data.DataColumn

        Private columnOriginalClientSampleID As Global.System.Data.DataColumn

        Private columnOriginalLabSampleID As Global.System.Data.DataColumn

        Private columnPhaseAnalyzed As Global.System.Data.DataColumn

        Private columnPreservative As Global.System.Data.DataColumn

        Private columnProjectID As Global.System.Data.DataColumn

        Private columnProjectName As Global.System.Data.DataColumn

        Private columnQCCategory As Global.System.Data.DataColumn

        Private columnQCLinkage As Global.System.Data.DataColumn

        Private columnQCType As Global.System.Data.DataColumn

        Private columnQuarantine As Global.System.Data.DataColumn

        Private columnSamplingBatch As Global.System.Data.DataColumn

        Private columnShippingBatch As Global.System.Data.DataColumn

        Private columnSiteID As Global.System.Data.DataColumn

        Private columnSiteName As Global.System.Data.DataColumn

        Private columnStorageBatch As Global.System.Data.DataColumn

        Private columnA_AliquotAmount As Global.System.Data.DataColumn

        Private columnA_AliquotAmountUnits As Global.System.Data.DataColumn

        Private columnA_AnalysisBatch As Global.System.Data.DataColumn

        Private columnA_AnalysisBatchEnd As Global.System.Data.DataColumn

        Private columnA_AnalysisDuration As Global.System.Data.DataColumn

        Private columnA_AnalysisDurationUnits As Global.System.Data.DataColumn

        Private columnA_AnalysisGroupID As Global.System.Data.DataColumn

        Private columnA_AnalysisType As Global.System.Data.DataColumn

        Private columnA_Analyst As Global.System.Data.DataColumn

        Private columnA_AnalyzedAmount As Global.System.Data.DataColumn

        Private columnA_AnalyzedAmountUnits As Global.System.Data.DataColumn

        Private columnA_AnalyzedDate As Global.System.Data.DataColumn

        Private columnA_BackgroundCorrection As Global.System.Data.DataColumn

        Private columnA_BackgroundRawData As Global.System.Data.DataColumn

        Private columnA_BackgroundType As Global.System.Data.DataColumn

        Private columnA_BottleID As Global.System.Data.DataColumn

        Private columnA_ClientAnalysisID As Global.System.Data.DataColumn

        Private columnA_ClientMethodCode As Global.System.Data.DataColumn

        Private columnA_ClientMethodID As Global.System.Data.DataColumn

        Private columnA_ClientMethodModificationDescription As Global.System.Data.DataColumn

        Private columnA_ClientMethodModificationID As Global.System.Data.DataColumn

        Private columnA_ClientMethodName As Global.System.Data.DataColumn

        Private columnA_ClientMethodSource As Global.System.Data.DataColumn

        Private columnA_ClientMethodVersion As Global.System.Data.DataColumn

        Private columnA_Column As Global.System.Data.DataColumn

        Private columnA_ColumnInternalDiameter As Global.System.Data.DataColumn

        Private columnA_ColumnInternalDiameterUnits As Global.System.Data.DataColumn

        Private columnA_ColumnLength As Global.System.Data.DataColumn

        Private columnA_ColumnLengthUnits As Global.System.Data.DataColumn

        Private columnA_Comment As Global.System.Data.DataColumn

        Private columnA_ConfirmationAnalysisID As Global.System.Data.DataColumn

        Private columnA_Counts As Global.System.Data.DataColumn

        Private columnA_CountsUncertainty As Global.System.Data.DataColumn

        Private columnA_CountsUncertaintyConfidenceLevel As Global.System.Data.DataColumn

        Private columnA_CountsUncertaintyDetermination As Global.System.Data.DataColumn

        Private columnA_CountsUncertaintyIntervalType As Global.System.Data.DataColumn

        Private columnA_CountsUncertaintyLimitHigh As Global.System.Data.DataColumn

        Private columnA_CountsUncertaintyLimitLow As Global.System.Data.DataColumn

        Private columnA_CountsUncertaintyType As Global.System.Data.DataColumn

        Private columnA_CountsUnits As Global.System.Data.DataColumn

        Private columnA_DetectorID As Global.System.Data.DataColumn

        Private columnA_DetectorType As Global.System.Data.DataColumn

        Private columnA_DilutionFactor As Global.System.Data.DataColumn

        Private columnA_Efficiency As Global.System.Data.DataColumn

        Private columnA_HeatedPurge As Global.System.Data.DataColumn

        Private columnA_Inclusion As Global.System.Data.DataColumn

        Private columnA_InjectionVolume As Global.System.Data.DataColumn

        Private columnA_InjectionVolumeUnits As Global.System.Data.DataColumn

        Private columnA_InstrumentID As Global.System.Data.DataColumn

        Private columnA_InterelementCorrection As Global.System.Data.DataColumn

        Private columnA_LabAnalysisID As Global.System.Data.DataColumn

        Private columnA_LabFileID As Global.System.Data.DataColumn

        Private columnA_LabID As Global.System.Data.DataColumn

        Private columnA_LabMethodID As Global.System.Data.DataColumn

        Private columnA_LabMethodName As Global.System.Data.DataColumn

        Private columnA_LabName As Global.System.Data.DataColumn

        Private columnA_MethodCode As Global.System.Data.DataColumn

        Private columnA_MethodID As Global.System.Data.DataColumn

        Private columnA_MethodModificationDescription As Global.System.Data.DataColumn

        Private columnA_MethodModificationID As Global.System.Data.DataColumn

        Private columnA_MethodName As Global.System.Data.DataColumn

        Private columnA_MethodSource As Global.System.Data.DataColumn

        Private columnA_MethodType As Global.System.Data.DataColumn

        Private columnA_MethodVersion As Global.System.Data.DataColumn

        Private columnA_OriginalLabAnalysisID As Global.System.Data.DataColumn

        Private columnA_PreparationBatch As Global.System.Data.DataColumn

        Private columnA_ProcedureID As Global.System.Data.DataColumn

        Private columnA_ProcedureName As Global.System.Data.DataColumn

        Private columnA_ReferenceDate As Global.System.Data.DataColumn

        Private columnA_ResultBasis As Global.System.Data.DataColumn

        Private columnA_RunBatch As Global.System.Data.DataColumn

        Private columnA_SampleAmount As Global.System.Data.DataColumn

        Private columnA_SampleAmountUnits As Global.System.Data.DataColumn

        Private columnA_Temperature As Global.System.Data.DataColumn

        Private columnA_TemperatureUnits As Global.System.Data.DataColumn

        Private columnA_Wavelength As Global.System.Data.DataColumn

        Private columnA_WavelengthUnits As Global.System.Data.DataColumn

        Private columnA_Yield As Global.System.Data.DataColumn

        Private columnA_PPC_AliquotAmount As Global.System.Data.DataColumn

        Private columnA_PPC_AliquotAmountUnits As Global.System.Data.DataColumn

        Private columnA_PPC_Analyst As Global.System.Data.DataColumn

        Private columnA_PPC_BottleID As Global.System.Data.DataColumn

        Private columnA_PPC_CleanedUpDate As Global.System.Data.DataColumn

        Private columnA_PPC_CleanupBatch As Global.System.Data.DataColumn

        Private columnA_PPC_CleanupType As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodCode As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodID As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodModificationDescription As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodModificationID As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodName As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodSource As Global.System.Data.DataColumn

        Private columnA_PPC_ClientMethodVersion As Global.System.Data.DataColumn

        Private columnA_PPC_Comment As Global.System.Data.DataColumn

        Private columnA_PPC_Efficiency As Global.System.Data.DataColumn

        Private columnA_PPC_FinalAmount As Global.System.Data.DataColumn

        Private columnA_PPC_FinalAmountUnits As Global.System.Data.DataColumn

        Private columnA_PPC_InitialAmount As Global.System.Data.DataColumn

        Private columnA_PPC_InitialAmountUnits As Global.System.Data.DataColumn

        Private columnA_PPC_LabID As Global.System.Data.DataColumn

        Private columnA_PPC_LabMethodID As Global.System.Data.DataColumn

        Private columnA_PPC_LabMethodName As Global.System.Data.DataColumn

        Private columnA_PPC_LabName As Global.System.Data.DataColumn

        Private columnA_PPC_LotNumber As Global.System.Data.DataColumn

        Private columnA_PPC_MethodCode As Global.System.Data.DataColumn

        Private columnA_PPC_MethodID As Global.System.Data.DataColumn

        Private columnA_PPC_MethodModificationDescription As Global.System.Data.DataColumn

        Private columnA_PPC_MethodModificationID As Global.System.Data.DataColumn

        Private columnA_PPC_MethodName As Global.System.Data.DataColumn

        Private columnA_PPC_MethodSource As Global.System.Data.DataColumn

        Private columnA_PPC_MethodVersion As Global.System.Data.DataColumn

        Private columnA_PPC_PreparationPlusCleanupType As Global.System.Data.DataColumn

        Private columnA_PPC_PreparationType As Global.System.Data.DataColumn

        Private columnA_PPC_PreparedDate As Global.System.Data.DataColumn

        Private columnA_PPC_PreparationBatch As Global.System.Data.DataColumn

        Private columnA_PPC_ProcedureID As Global.System.Data.DataColumn

        Private columnA_PPC_ProcedureName As Global.System.Data.DataColumn

        Private columnA_PPC_SampleAmount As Global.System.Data.DataColumn

        Private columnA_PPC_SampleAmountUnits As Global.System.Data.DataColumn

        Private columnA_PPC_Solvent As Global.System.Data.DataColumn

        Private columnA_PPC_C_CharacteristicType As Global.System.Data.DataColumn

        Private columnA_PPC_C_CharacteristicValue As Global.System.Data.DataColumn

        Private columnA_PPC_C_CharacteristicUnits As Global.System.Data.DataColumn

        Private columnA_PPC_C_CharacteristicComment As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "PrepPlusCleanCharacteristics"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BottlesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottles
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property BottleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottleType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodCategory
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodModificationDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodModificationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodSource
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientMethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodVersion
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ClientSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientSampleID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CollectedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectedDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CollectedEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectedEndDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CoolerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolerID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CustodyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodyID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EquipmentBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentBatch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property FilteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiltered
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContract
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabContractModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContractModificationDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabContractModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContractModificationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabMethodID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabMethodName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabReceiptDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabReportingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabReportingBatch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LabSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabSampleID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property LocationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MatrixIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MatrixMediumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixMedium
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodBatch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodCategory
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodLevel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property MethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodModificationDescription
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalClientSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalClientSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalLabSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalLabSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhaseAnalyzedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhaseAnalyzed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreservativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreservative
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProjectNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCLinkageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCLinkage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QCTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQCType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QuarantineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuarantine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SamplingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamplingBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShippingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StorageBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStorageBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AliquotAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AliquotAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AliquotAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AliquotAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisBatchEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisBatchEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisDurationUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisDurationUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalysisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalysisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalystColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Analyst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalyzedAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalyzedAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalyzedAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalyzedAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_AnalyzedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_AnalyzedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BackgroundCorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BackgroundCorrection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BackgroundRawDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BackgroundRawData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BackgroundTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BackgroundType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_BottleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_BottleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ClientMethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ClientMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnInternalDiameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnInternalDiameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnInternalDiameterUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnInternalDiameterUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ColumnLengthUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ColumnLengthUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ConfirmationAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ConfirmationAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Counts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_CountsUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_CountsUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_DetectorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_DetectorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_DetectorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_DetectorType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_DilutionFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_DilutionFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_EfficiencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Efficiency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_HeatedPurgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_HeatedPurge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InclusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Inclusion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InjectionVolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InjectionVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InjectionVolumeUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InjectionVolumeUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InstrumentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InstrumentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_InterelementCorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_InterelementCorrection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabFileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabFileID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_LabNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_LabName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_MethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_MethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_OriginalLabAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_OriginalLabAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PreparationBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PreparationBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ProcedureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ProcedureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ProcedureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ProcedureName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ReferenceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ReferenceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_ResultBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_ResultBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_RunBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_RunBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_SampleAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SampleAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_SampleAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_SampleAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_TemperatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Temperature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_TemperatureUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_TemperatureUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_WavelengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Wavelength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_WavelengthUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_WavelengthUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_YieldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_Yield
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_AliquotAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_AliquotAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_AliquotAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_AliquotAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_AnalystColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_Analyst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_BottleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_BottleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_CleanedUpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_CleanedUpDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_CleanupBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_CleanupBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_CleanupTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_CleanupType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ClientMethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ClientMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_EfficiencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_Efficiency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_FinalAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_FinalAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_FinalAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_FinalAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_InitialAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_InitialAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_InitialAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_InitialAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_LabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_LabID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_LabMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_LabMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_LabMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_LabMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_LabNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_LabName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_LotNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_LotNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_MethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_MethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_PreparationPlusCleanupTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_PreparationPlusCleanupType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_PreparationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_PreparationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_PreparedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_PreparedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_PreparationBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_PreparationBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ProcedureIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ProcedureID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_ProcedureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_ProcedureName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_SampleAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_SampleAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_SampleAmountUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_SampleAmountUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_SolventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_Solvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_C_CharacteristicValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_C_CharacteristicValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_C_CharacteristicUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_C_CharacteristicUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_PPC_C_CharacteristicCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_PPC_C_CharacteristicComment
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PrepPlusCleanCharacteristicsRowChanging As PrepPlusCleanCharacteristicsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PrepPlusCleanCharacteristicsRowChanged As PrepPlusCleanCharacteristicsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PrepPlusCleanCharacteristicsRowDeleting As PrepPlusCleanCharacteristicsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event PrepPlusCleanCharacteristicsRowDeleted As PrepPlusCleanCharacteristicsRowChangeEventHandler

    End Class

End Class
