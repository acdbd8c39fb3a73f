Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisAnalytesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalytesRowChanging As AnalysisAnalytesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalytesRowChanged As AnalysisAnalytesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalytesRowDeleting As AnalysisAnalytesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalytesRowDeleted As AnalysisAnalytesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnalysisAnalytesRow() As AnalysisAnalytesRow
            Return CType(Me.NewRow,AnalysisAnalytesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnalysisAnalytesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnalysisAnalytesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnalysisAnalytesRowChanged(Me, New AnalysisAnalytesRowChangeEvent(CType(e.Row,AnalysisAnalytesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnalysisAnalytesRowChanging(Me, New AnalysisAnalytesRowChangeEvent(CType(e.Row,AnalysisAnalytesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnalysisAnalytesRowDeleted(Me, New AnalysisAnalytesRowChangeEvent(CType(e.Row,AnalysisAnalytesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnalysisAnalytesRowDeleting(Me, New AnalysisAnalytesRowChangeEvent(CType(e.Row,AnalysisAnalytesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnalysisAnalytesRow(ByVal row As AnalysisAnalytesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = "AnalysisAnalytesDataTable"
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AnalysisAnalyteGroupsDataTable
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
        
        Private columnA_AG_AnalyteGroupID As Global.System.Data.DataColumn
        
        Private columnA_AG_AnalyteName As Global.System.Data.DataColumn
        
        Private columnA_AG_AnalyteNameContext As Global.System.Data.DataColumn
        
        Private columnA_AG_AnalyteType As Global.System.Data.DataColumn
        
        Private columnA_AG_CASRegistryNumber As Global.System.Data.DataColumn
        
        Private columnA_AG_ClientAnalyteID As Global.System.Data.DataColumn
        
        Private columnA_AG_ClientAnalyteName As Global.System.Data.DataColumn
        
        Private columnA_AG_LabAnalyteID As Global.System.Data.DataColumn
        
        Private columnA_AG_LabQualifiers As Global.System.Data.DataColumn
        
        Private columnA_AG_Result As Global.System.Data.DataColumn
        
        Private columnA_AG_ResultType As Global.System.Data.DataColumn
        
        Private columnA_AG_ResultUncertainty As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnalysisAnalyteGroups"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BottlesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BottleTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBottleType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientMethodVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientMethodVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClientSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CollectedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CollectedEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectedEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoolerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoolerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustodyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustodyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EquipmentBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FilteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiltered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabContractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabContractModificationDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContractModificationDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabContractModificationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabContractModificationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabMethodNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabMethodName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabReceiptDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabReceiptDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabReportingBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabReportingBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LabSampleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabSampleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MatrixIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalyteGroupsRowChanging As AnalysisAnalyteGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalyteGroupsRowChanged As AnalysisAnalyteGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalyteGroupsRowDeleting As AnalysisAnalyteGroupsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnalysisAnalyteGroupsRowDeleted As AnalysisAnalyteGroupsRowChangeEventHandler
        
    End Class
    
End Class
