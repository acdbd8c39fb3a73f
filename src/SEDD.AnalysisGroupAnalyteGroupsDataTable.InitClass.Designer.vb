Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnalysisGroupAnalyteGroupsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBottles = New Global.System.Data.DataColumn("Bottles", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottles)
            Me.columnBottleType = New Global.System.Data.DataColumn("BottleType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBottleType)
            Me.columnClientID = New Global.System.Data.DataColumn("ClientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientID)
            Me.columnClientMethodCategory = New Global.System.Data.DataColumn("ClientMethodCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodCategory)
            Me.columnClientMethodCode = New Global.System.Data.DataColumn("ClientMethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodCode)
            Me.columnClientMethodID = New Global.System.Data.DataColumn("ClientMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodID)
            Me.columnClientMethodModificationDescription = New Global.System.Data.DataColumn("ClientMethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodModificationDescription)
            Me.columnClientMethodModificationID = New Global.System.Data.DataColumn("ClientMethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodModificationID)
            Me.columnClientMethodName = New Global.System.Data.DataColumn("ClientMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodName)
            Me.columnClientMethodSource = New Global.System.Data.DataColumn("ClientMethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodSource)
            Me.columnClientMethodType = New Global.System.Data.DataColumn("ClientMethodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodType)
            Me.columnClientMethodVersion = New Global.System.Data.DataColumn("ClientMethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientMethodVersion)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnClientSampleID = New Global.System.Data.DataColumn("ClientSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientSampleID)
            Me.columnCollectedDate = New Global.System.Data.DataColumn("CollectedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectedDate)
            Me.columnCollectedEndDate = New Global.System.Data.DataColumn("CollectedEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectedEndDate)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposite)
            Me.columnCoolerID = New Global.System.Data.DataColumn("CoolerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoolerID)
            Me.columnCustodyID = New Global.System.Data.DataColumn("CustodyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustodyID)
            Me.columnEquipmentBatch = New Global.System.Data.DataColumn("EquipmentBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentBatch)
            Me.columnFiltered = New Global.System.Data.DataColumn("Filtered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiltered)
            Me.columnLabContract = New Global.System.Data.DataColumn("LabContract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabContract)
            Me.columnLabContractModificationDescription = New Global.System.Data.DataColumn("LabContractModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabContractModificationDescription)
            Me.columnLabContractModificationID = New Global.System.Data.DataColumn("LabContractModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabContractModificationID)
            Me.columnLabID = New Global.System.Data.DataColumn("LabID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabID)
            Me.columnLabMethodID = New Global.System.Data.DataColumn("LabMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabMethodID)
            Me.columnLabMethodName = New Global.System.Data.DataColumn("LabMethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabMethodName)
            Me.columnLabName = New Global.System.Data.DataColumn("LabName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabName)
            Me.columnLabReceiptDate = New Global.System.Data.DataColumn("LabReceiptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabReceiptDate)
            Me.columnLabReportingBatch = New Global.System.Data.DataColumn("LabReportingBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabReportingBatch)
            Me.columnLabSampleID = New Global.System.Data.DataColumn("LabSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabSampleID)
            Me.columnLocationID = New Global.System.Data.DataColumn("LocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationID)
            Me.columnLocationName = New Global.System.Data.DataColumn("LocationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationName)
            Me.columnMatrixID = New Global.System.Data.DataColumn("MatrixID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixID)
            Me.columnMatrixMedium = New Global.System.Data.DataColumn("MatrixMedium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatrixMedium)
            Me.columnMethodBatch = New Global.System.Data.DataColumn("MethodBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodBatch)
            Me.columnMethodCategory = New Global.System.Data.DataColumn("MethodCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodCategory)
            Me.columnMethodCode = New Global.System.Data.DataColumn("MethodCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodCode)
            Me.columnMethodID = New Global.System.Data.DataColumn("MethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodID)
            Me.columnMethodLevel = New Global.System.Data.DataColumn("MethodLevel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodLevel)
            Me.columnMethodModificationDescription = New Global.System.Data.DataColumn("MethodModificationDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodModificationDescription)
            Me.columnMethodModificationID = New Global.System.Data.DataColumn("MethodModificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodModificationID)
            Me.columnMethodName = New Global.System.Data.DataColumn("MethodName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodName)
            Me.columnMethodSource = New Global.System.Data.DataColumn("MethodSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodSource)
            Me.columnMethodType = New Global.System.Data.DataColumn("MethodType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodType)
            Me.columnMethodVersion = New Global.System.Data.DataColumn("MethodVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodVersion)
            Me.columnOriginalClientSampleID = New Global.System.Data.DataColumn("OriginalClientSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalClientSampleID)
            Me.columnOriginalLabSampleID = New Global.System.Data.DataColumn("OriginalLabSampleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalLabSampleID)
            Me.columnPhaseAnalyzed = New Global.System.Data.DataColumn("PhaseAnalyzed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhaseAnalyzed)
            Me.columnPreservative = New Global.System.Data.DataColumn("Preservative", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreservative)
            Me.columnProjectID = New Global.System.Data.DataColumn("ProjectID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectID)
            Me.columnProjectName = New Global.System.Data.DataColumn("ProjectName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectName)
            Me.columnQCCategory = New Global.System.Data.DataColumn("QCCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCCategory)
            Me.columnQCLinkage = New Global.System.Data.DataColumn("QCLinkage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCLinkage)
            Me.columnQCType = New Global.System.Data.DataColumn("QCType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQCType)
            Me.columnQuarantine = New Global.System.Data.DataColumn("Quarantine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuarantine)
            Me.columnSamplingBatch = New Global.System.Data.DataColumn("SamplingBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamplingBatch)
            Me.columnShippingBatch = New Global.System.Data.DataColumn("ShippingBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingBatch)
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnSiteName = New Global.System.Data.DataColumn("SiteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteName)
            Me.columnStorageBatch = New Global.System.Data.DataColumn("StorageBatch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStorageBatch)
            Me.columnAG_AnalysisGroupID = New Global.System.Data.DataColumn("AG_AnalysisGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AnalysisGroupID)
            Me.columnAG_AnalysisType = New Global.System.Data.DataColumn("AG_AnalysisType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AnalysisType)
            Me.columnAG_Comment = New Global.System.Data.DataColumn("AG_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_Comment)
            Me.columnAG_AG_AnalyteGroupID = New Global.System.Data.DataColumn("AG_AG_AnalyteGroupID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_AnalyteGroupID)
            Me.columnAG_AG_AnalyteName = New Global.System.Data.DataColumn("AG_AG_AnalyteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_AnalyteName)
            Me.columnAG_AG_AnalyteNameContext = New Global.System.Data.DataColumn("AG_AG_AnalyteNameContext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_AnalyteNameContext)
            Me.columnAG_AG_AnalyteType = New Global.System.Data.DataColumn("AG_AG_AnalyteType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_AnalyteType)
            Me.columnAG_AG_CASRegistryNumber = New Global.System.Data.DataColumn("AG_AG_CASRegistryNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_CASRegistryNumber)
            Me.columnAG_AG_ClientAnalyteID = New Global.System.Data.DataColumn("AG_AG_ClientAnalyteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_ClientAnalyteID)
            Me.columnAG_AG_ClientAnalyteName = New Global.System.Data.DataColumn("AG_AG_ClientAnalyteName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_ClientAnalyteName)
            Me.columnAG_AG_Comment = New Global.System.Data.DataColumn("AG_AG_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_Comment)
            Me.columnAG_AG_LabAnalyteID = New Global.System.Data.DataColumn("AG_AG_LabAnalyteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_LabAnalyteID)
            Me.columnAG_AG_LabQualifiers = New Global.System.Data.DataColumn("AG_AG_LabQualifiers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_LabQualifiers)
            Me.columnAG_AG_Result = New Global.System.Data.DataColumn("AG_AG_Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_Result)
            Me.columnAG_AG_ResultType = New Global.System.Data.DataColumn("AG_AG_ResultType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_ResultType)
            Me.columnAG_AG_ResultUncertainty = New Global.System.Data.DataColumn("AG_AG_ResultUncertainty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAG_AG_ResultUncertainty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_AnalysisGroupAnalyteGroups", New Global.System.Data.DataColumn() {Me.columnClientSampleID, Me.columnClientMethodID, Me.columnAG_AnalysisType, Me.columnFiltered, Me.columnAG_AG_CASRegistryNumber}, false))
            Me.columnBottles.MaxLength = 20
            Me.columnBottleType.MaxLength = 45
            Me.columnClientID.MaxLength = 20
            Me.columnClientMethodCategory.MaxLength = 20
            Me.columnClientMethodCode.MaxLength = 20
            Me.columnClientMethodID.AllowDBNull = false
            Me.columnClientMethodID.MaxLength = 20
            Me.columnClientMethodModificationDescription.MaxLength = 60
            Me.columnClientMethodModificationID.MaxLength = 60
            Me.columnClientMethodName.MaxLength = 255
            Me.columnClientMethodSource.MaxLength = 60
            Me.columnClientMethodType.MaxLength = 60
            Me.columnClientMethodVersion.MaxLength = 60
            Me.columnClientName.MaxLength = 20
            Me.columnClientSampleID.AllowDBNull = false
            Me.columnClientSampleID.MaxLength = 40
            Me.columnComment.MaxLength = 60
            Me.columnComposite.MaxLength = 3
            Me.columnCoolerID.MaxLength = 30
            Me.columnCustodyID.MaxLength = 40
            Me.columnEquipmentBatch.MaxLength = 60
            Me.columnFiltered.AllowDBNull = false
            Me.columnFiltered.DefaultValue = CType("No",String)
            Me.columnFiltered.MaxLength = 3
            Me.columnLabContract.MaxLength = 60
            Me.columnLabContractModificationDescription.MaxLength = 60
            Me.columnLabContractModificationID.MaxLength = 60
            Me.columnLabID.AllowDBNull = false
            Me.columnLabID.MaxLength = 20
            Me.columnLabMethodID.MaxLength = 20
            Me.columnLabMethodName.MaxLength = 20
            Me.columnLabName.MaxLength = 255
            Me.columnLabReportingBatch.MaxLength = 60
            Me.columnLabSampleID.MaxLength = 20
            Me.columnLocationID.MaxLength = 20
            Me.columnLocationName.MaxLength = 40
            Me.columnMatrixID.AllowDBNull = false
            Me.columnMatrixID.MaxLength = 30
            Me.columnMatrixMedium.MaxLength = 20
            Me.columnMethodBatch.MaxLength = 20
            Me.columnMethodCategory.MaxLength = 20
            Me.columnMethodCode.MaxLength = 20
            Me.columnMethodID.MaxLength = 20
            Me.columnMethodLevel.MaxLength = 20
            Me.columnMethodModificationDescription.MaxLength = 60
            Me.columnMethodModificationID.MaxLength = 60
            Me.columnMethodName.MaxLength = 255
            Me.columnMethodSource.MaxLength = 60
            Me.columnMethodType.MaxLength = 60
            Me.columnMethodVersion.MaxLength = 60
            Me.columnOriginalClientSampleID.MaxLength = 40
            Me.columnOriginalLabSampleID.MaxLength = 40
            Me.columnPhaseAnalyzed.MaxLength = 20
            Me.columnPreservative.MaxLength = 20
            Me.columnProjectID.MaxLength = 20
            Me.columnProjectName.MaxLength = 60
            Me.columnQCCategory.MaxLength = 20
            Me.columnQCLinkage.MaxLength = 20
            Me.columnQCType.AllowDBNull = false
            Me.columnQCType.MaxLength = 60
            Me.columnQuarantine.MaxLength = 3
            Me.columnSamplingBatch.MaxLength = 20
            Me.columnShippingBatch.MaxLength = 20
            Me.columnSiteID.MaxLength = 20
            Me.columnSiteName.MaxLength = 20
            Me.columnStorageBatch.MaxLength = 60
            Me.columnAG_AnalysisGroupID.AllowDBNull = false
            Me.columnAG_AnalysisGroupID.MaxLength = 60
            Me.columnAG_AnalysisType.AllowDBNull = false
            Me.columnAG_AnalysisType.MaxLength = 30
            Me.columnAG_Comment.MaxLength = 60
            Me.columnAG_AG_AnalyteGroupID.AllowDBNull = false
            Me.columnAG_AG_AnalyteGroupID.MaxLength = 40
            Me.columnAG_AG_AnalyteName.MaxLength = 255
            Me.columnAG_AG_AnalyteNameContext.MaxLength = 60
            Me.columnAG_AG_AnalyteType.AllowDBNull = false
            Me.columnAG_AG_AnalyteType.MaxLength = 30
            Me.columnAG_AG_CASRegistryNumber.AllowDBNull = false
            Me.columnAG_AG_CASRegistryNumber.MaxLength = 15
            Me.columnAG_AG_ClientAnalyteID.AllowDBNull = false
            Me.columnAG_AG_ClientAnalyteID.MaxLength = 15
            Me.columnAG_AG_ClientAnalyteName.MaxLength = 255
            Me.columnAG_AG_Comment.MaxLength = 60
            Me.columnAG_AG_LabAnalyteID.MaxLength = 20
            Me.columnAG_AG_LabQualifiers.MaxLength = 20
            Me.columnAG_AG_Result.MaxLength = 20
            Me.columnAG_AG_ResultType.AllowDBNull = false
            Me.columnAG_AG_ResultType.MaxLength = 20
            Me.columnAG_AG_ResultUncertainty.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnalysisGroupAnalyteGroupsRow() As AnalysisGroupAnalyteGroupsRow
            Return CType(Me.NewRow,AnalysisGroupAnalyteGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnalysisGroupAnalyteGroupsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnalysisGroupAnalyteGroupsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnalysisGroupAnalyteGroupsRowChangedEvent) Is Nothing) Then
                RaiseEvent AnalysisGroupAnalyteGroupsRowChanged(Me, New AnalysisGroupAnalyteGroupsRowChangeEvent(CType(e.Row,AnalysisGroupAnalyteGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnalysisGroupAnalyteGroupsRowChangingEvent) Is Nothing) Then
                RaiseEvent AnalysisGroupAnalyteGroupsRowChanging(Me, New AnalysisGroupAnalyteGroupsRowChangeEvent(CType(e.Row,AnalysisGroupAnalyteGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnalysisGroupAnalyteGroupsRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnalysisGroupAnalyteGroupsRowDeleted(Me, New AnalysisGroupAnalyteGroupsRowChangeEvent(CType(e.Row,AnalysisGroupAnalyteGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnalysisGroupAnalyteGroupsRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnalysisGroupAnalyteGroupsRowDeleting(Me, New AnalysisGroupAnalyteGroupsRowChangeEvent(CType(e.Row,AnalysisGroupAnalyteGroupsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnalysisGroupAnalyteGroupsRow(ByVal row As AnalysisGroupAnalyteGroupsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            attribute2.FixedValue = "AnalysisGroupAnalyteGroupsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HeaderRow
        Inherits Global.System.Data.DataRow
        
        Private tableHeader As HeaderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHeader = CType(Me.Table,HeaderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientID() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.ClientIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientID' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.ClientIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableHeader.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'Header' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHeader.CommentColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
