Partial Public Class SEDD
    Inherits Global.System.Data.DataSet

    Partial Public Class AnalysisAnalyteGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewAnalysisAnalyteGroupsRow() As AnalysisAnalyteGroupsRow
            Return CType(Me.NewRow, AnalysisAnalyteGroupsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnalysisAnalyteGroupsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnalysisAnalyteGroupsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnalysisAnalyteGroupsRowChanged(Me, New AnalysisAnalyteGroupsRowChangeEvent(CType(e.Row, AnalysisAnalyteGroupsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnalysisAnalyteGroupsRowChanging(Me, New AnalysisAnalyteGroupsRowChangeEvent(CType(e.Row, AnalysisAnalyteGroupsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnalysisAnalyteGroupsRowDeleted(Me, New AnalysisAnalyteGroupsRowChangeEvent(CType(e.Row, AnalysisAnalyteGroupsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnalysisAnalyteGroupsRowDeleting(Me, New AnalysisAnalyteGroupsRowChangeEvent(CType(e.Row, AnalysisAnalyteGroupsRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveAnalysisAnalyteGroupsRow(ByVal row As AnalysisAnalyteGroupsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SEDD = New SEDD()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AnalysisAnalyteGroupsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    Partial Public Class ReportedResultsDataTable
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

        Private columnRR_AnalysisGroupID As Global.System.Data.DataColumn

        Private columnRR_AnalyteGroupID As Global.System.Data.DataColumn

        Private columnRR_AnalyteName As Global.System.Data.DataColumn

        Private columnRR_AnalyteNameContext As Global.System.Data.DataColumn

        Private columnRR_AnalyteType As Global.System.Data.DataColumn

        Private columnRR_BiasErrorRatio As Global.System.Data.DataColumn

        Private columnRR_CASRegistryNumber As Global.System.Data.DataColumn

        Private columnRR_ClientAnalyteID As Global.System.Data.DataColumn

        Private columnRR_ClientAnalyteName As Global.System.Data.DataColumn

        Private columnRR_ClientDetectionLimit As Global.System.Data.DataColumn

        Private columnRR_ClientDetectionLimitUnits As Global.System.Data.DataColumn

        Private columnRR_ClientQuantitationLimit As Global.System.Data.DataColumn

        Private columnRR_ClientQuantitationLimitUnits As Global.System.Data.DataColumn

        Private columnRR_Comment As Global.System.Data.DataColumn

        Private columnRR_DetectionLimit As Global.System.Data.DataColumn

        Private columnRR_DetectionLimitType As Global.System.Data.DataColumn

        Private columnRR_DetectionLimitUnits As Global.System.Data.DataColumn

        Private columnRR_DifferenceErrorRatio As Global.System.Data.DataColumn

        Private columnRR_ExpectedResult As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertainty As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyConfidenceLevel As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyDetermination As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyIntervalType As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyLimitHigh As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyLimitLow As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyType As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUncertaintyUnits As Global.System.Data.DataColumn

        Private columnRR_ExpectedResultUnits As Global.System.Data.DataColumn

        Private columnRR_LabAnalysisID As Global.System.Data.DataColumn

        Private columnRR_LabAnalyteID As Global.System.Data.DataColumn

        Private columnRR_LabQualifiers As Global.System.Data.DataColumn

        Private columnRR_LabResultStatus As Global.System.Data.DataColumn

        Private columnRR_PeakID As Global.System.Data.DataColumn

        Private columnRR_PercentDifference As Global.System.Data.DataColumn

        Private columnRR_PercentDifferenceLimitHigh As Global.System.Data.DataColumn

        Private columnRR_PercentDifferenceLimitLow As Global.System.Data.DataColumn

        Private columnRR_PercentDifferenceLimitType As Global.System.Data.DataColumn

        Private columnRR_PercentRecovery As Global.System.Data.DataColumn

        Private columnRR_PercentRecoveryLimitHigh As Global.System.Data.DataColumn

        Private columnRR_PercentRecoveryLimitLow As Global.System.Data.DataColumn

        Private columnRR_PercentRecoveryLimitType As Global.System.Data.DataColumn

        Private columnRR_PercentRecoveryType As Global.System.Data.DataColumn

        Private columnRR_QuantitationLimit As Global.System.Data.DataColumn

        Private columnRR_QuantitationLimitType As Global.System.Data.DataColumn

        Private columnRR_QuantitationLimitUnits As Global.System.Data.DataColumn

        Private columnRR_ReportingLimit As Global.System.Data.DataColumn

        Private columnRR_ReportingLimitType As Global.System.Data.DataColumn

        Private columnRR_ReportingLimitUnits As Global.System.Data.DataColumn

        Private columnRR_Result As Global.System.Data.DataColumn

        Private columnRR_ResultLimitHigh As Global.System.Data.DataColumn

        Private columnRR_ResultLimitLow As Global.System.Data.DataColumn

        Private columnRR_ResultLimitType As Global.System.Data.DataColumn

        Private columnRR_ResultType As Global.System.Data.DataColumn

        Private columnRR_ResultUncertainty As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyConfidenceLevel As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyDetermination As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyIntervalType As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyLimitHigh As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyLimitLow As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyType As Global.System.Data.DataColumn

        Private columnRR_ResultUncertaintyUnits As Global.System.Data.DataColumn

        Private columnRR_ResultUnits As Global.System.Data.DataColumn

        Private columnRR_RetentionTime As Global.System.Data.DataColumn

        Private columnRR_RetentionTimeUnits As Global.System.Data.DataColumn

        Private columnRR_RPD As Global.System.Data.DataColumn

        Private columnRR_RPDLimitHigh As Global.System.Data.DataColumn

        Private columnRR_RPDLimitType As Global.System.Data.DataColumn

        Private columnRR_RPDType As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ReportedResults"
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        Public ReadOnly Property RR_AnalysisGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_AnalysisGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_AnalyteGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_AnalyteGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_AnalyteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_AnalyteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_AnalyteNameContextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_AnalyteNameContext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_AnalyteTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_AnalyteType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_BiasErrorRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_BiasErrorRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_CASRegistryNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_CASRegistryNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ClientAnalyteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ClientAnalyteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ClientAnalyteNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ClientAnalyteName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ClientDetectionLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ClientDetectionLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ClientDetectionLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ClientDetectionLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ClientQuantitationLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ClientQuantitationLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ClientQuantitationLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ClientQuantitationLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_DetectionLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_DetectionLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_DetectionLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_DetectionLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_DetectionLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_DetectionLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_DifferenceErrorRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_DifferenceErrorRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUncertaintyUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUncertaintyUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ExpectedResultUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ExpectedResultUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_LabAnalysisIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_LabAnalysisID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_LabAnalyteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_LabAnalyteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_LabQualifiersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_LabQualifiers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_LabResultStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_LabResultStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PeakIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PeakID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentDifferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentDifference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentDifferenceLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentDifferenceLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentDifferenceLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentDifferenceLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentDifferenceLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentDifferenceLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentRecoveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentRecovery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentRecoveryLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentRecoveryLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentRecoveryLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentRecoveryLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentRecoveryLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentRecoveryLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_PercentRecoveryTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_PercentRecoveryType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_QuantitationLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_QuantitationLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_QuantitationLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_QuantitationLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_QuantitationLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_QuantitationLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ReportingLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ReportingLimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ReportingLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ReportingLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ReportingLimitUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ReportingLimitUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_Result
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertainty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyConfidenceLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyConfidenceLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyDeterminationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyDetermination
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyIntervalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyIntervalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyLimitLowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyLimitLow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUncertaintyUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUncertaintyUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_ResultUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_ResultUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_RetentionTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_RetentionTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_RetentionTimeUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_RetentionTimeUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_RPDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_RPD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_RPDLimitHighColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_RPDLimitHigh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_RPDLimitTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_RPDLimitType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RR_RPDTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRR_RPDType
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ReportedResultsRowChanging As ReportedResultsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ReportedResultsRowChanged As ReportedResultsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ReportedResultsRowDeleting As ReportedResultsRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ReportedResultsRowDeleted As ReportedResultsRowChangeEventHandler

    End Class

End Class
