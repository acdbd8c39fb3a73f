Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SamplePlusCharacteristicsDataTable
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
        
        Private columnCharacteristicType As Global.System.Data.DataColumn
        
        Private columnCharacteristicValue As Global.System.Data.DataColumn
        
        Private columnCharacteristicUnits As Global.System.Data.DataColumn
        
        Private columnCharacteristicComment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SamplePlusCharacteristics"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MatrixMediumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatrixMedium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MethodBatchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethodBatch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        Public ReadOnly Property CharacteristicTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacteristicType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacteristicValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacteristicValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacteristicUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacteristicUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CharacteristicCommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCharacteristicComment
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SamplePlusCharacteristicsRowChanging As SamplePlusCharacteristicsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SamplePlusCharacteristicsRowChanged As SamplePlusCharacteristicsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SamplePlusCharacteristicsRowDeleting As SamplePlusCharacteristicsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SamplePlusCharacteristicsRowDeleted As SamplePlusCharacteristicsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSamplePlusCharacteristicsRow( _
                    ByVal Bottles As String,  _
                    ByVal BottleType As String,  _
                    ByVal ClientID As String,  _
                    ByVal ClientMethodCategory As String,  _
                    ByVal ClientMethodCode As String,  _
                    ByVal ClientMethodID As String,  _
                    ByVal ClientMethodModificationDescription As String,  _
                    ByVal ClientMethodModificationID As String,  _
                    ByVal ClientMethodName As String,  _
                    ByVal ClientMethodSource As String,  _
                    ByVal ClientMethodType As String,  _
                    ByVal ClientMethodVersion As String,  _
                    ByVal ClientName As String,  _
                    ByVal ClientSampleID As String,  _
                    ByVal CollectedDate As Date,  _
                    ByVal CollectedEndDate As Date,  _
                    ByVal Comment As String,  _
                    ByVal Composite As String,  _
                    ByVal CoolerID As String,  _
                    ByVal CustodyID As String,  _
                    ByVal EquipmentBatch As String,  _
                    ByVal Filtered As String,  _
                    ByVal LabContract As String,  _
                    ByVal LabContractModificationDescription As String,  _
                    ByVal LabContractModificationID As String,  _
                    ByVal LabID As String,  _
                    ByVal LabMethodID As String,  _
                    ByVal LabMethodName As String,  _
                    ByVal LabName As String,  _
                    ByVal LabReceiptDate As Date,  _
                    ByVal LabReportingBatch As String,  _
                    ByVal LabSampleID As String,  _
                    ByVal LocationID As String,  _
                    ByVal LocationName As String,  _
                    ByVal MatrixID As String,  _
                    ByVal MatrixMedium As String,  _
                    ByVal MethodBatch As String,  _
                    ByVal MethodCategory As String,  _
                    ByVal MethodCode As String,  _
                    ByVal MethodID As String,  _
                    ByVal MethodLevel As String,  _
                    ByVal MethodModificationDescription As String,  _
                    ByVal MethodModificationID As String,  _
                    ByVal MethodName As String,  _
                    ByVal MethodSource As String,  _
                    ByVal MethodType As String,  _
                    ByVal MethodVersion As String,  _
                    ByVal OriginalClientSampleID As String,  _
                    ByVal OriginalLabSampleID As String,  _
                    ByVal PhaseAnalyzed As String,  _
                    ByVal Preservative As String,  _
                    ByVal ProjectID As String,  _
                    ByVal ProjectName As String,  _
                    ByVal QCCategory As String,  _
                    ByVal QCLinkage As String,  _
                    ByVal QCType As String,  _
                    ByVal Quarantine As String,  _
                    ByVal SamplingBatch As String,  _
                    ByVal ShippingBatch As String,  _
                    ByVal SiteID As String,  _
                    ByVal SiteName As String,  _
                    ByVal StorageBatch As String,  _
                    ByVal CharacteristicType As String,  _
                    ByVal CharacteristicValue As String,  _
                    ByVal CharacteristicUnits As String,  _
                    ByVal CharacteristicComment As String) As SamplePlusCharacteristicsRow
            Dim rowSamplePlusCharacteristicsRow As SamplePlusCharacteristicsRow = CType(Me.NewRow,SamplePlusCharacteristicsRow)
            Dim columnValuesArray() As Object = New Object() {Bottles, BottleType, ClientID, ClientMethodCategory, ClientMethodCode, ClientMethodID, ClientMethodModificationDescription, ClientMethodModificationID, ClientMethodName, ClientMethodSource, ClientMethodType, ClientMethodVersion, ClientName, ClientSampleID, CollectedDate, CollectedEndDate, Comment, Composite, CoolerID, CustodyID, EquipmentBatch, Filtered, LabContract, LabContractModificationDescription, LabContractModificationID, LabID, LabMethodID, LabMethodName, LabName, LabReceiptDate, LabReportingBatch, LabSampleID, LocationID, LocationName, MatrixID, MatrixMedium, MethodBatch, MethodCategory, MethodCode, MethodID, MethodLevel, MethodModificationDescription, MethodModificationID, MethodName, MethodSource, MethodType, MethodVersion, OriginalClientSampleID, OriginalLabSampleID, PhaseAnalyzed, Preservative, ProjectID, ProjectName, QCCategory, QCLinkage, QCType, Quarantine, SamplingBatch, ShippingBatch, SiteID, SiteName, StorageBatch, CharacteristicType, CharacteristicValue, CharacteristicUnits, CharacteristicComment}
            rowSamplePlusCharacteristicsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSamplePlusCharacteristicsRow)
            Return rowSamplePlusCharacteristicsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SamplePlusCharacteristicsDataTable = CType(MyBase.Clone,SamplePlusCharacteristicsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SamplePlusCharacteristicsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBottles = MyBase.Columns("Bottles")
            Me.columnBottleType = MyBase.Columns("BottleType")
            Me.columnClientID = MyBase.Columns("ClientID")
            Me.columnClientMethodCategory = MyBase.Columns("ClientMethodCategory")
            Me.columnClientMethodCode = MyBase.Columns("ClientMethodCode")
            Me.columnClientMethodID = MyBase.Columns("ClientMethodID")
            Me.columnClientMethodModificationDescription = MyBase.Columns("ClientMethodModificationDescription")
            Me.columnClientMethodModificationID = MyBase.Columns("ClientMethodModificationID")
            Me.columnClientMethodName = MyBase.Columns("ClientMethodName")
            Me.columnClientMethodSource = MyBase.Columns("ClientMethodSource")
            Me.columnClientMethodType = MyBase.Columns("ClientMethodType")
            Me.columnClientMethodVersion = MyBase.Columns("ClientMethodVersion")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnClientSampleID = MyBase.Columns("ClientSampleID")
            Me.columnCollectedDate = MyBase.Columns("CollectedDate")
            Me.columnCollectedEndDate = MyBase.Columns("CollectedEndDate")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnComposite = MyBase.Columns("Composite")
            Me.columnCoolerID = MyBase.Columns("CoolerID")
            Me.columnCustodyID = MyBase.Columns("CustodyID")
            Me.columnEquipmentBatch = MyBase.Columns("EquipmentBatch")
            Me.columnFiltered = MyBase.Columns("Filtered")
            Me.columnLabContract = MyBase.Columns("LabContract")
            Me.columnLabContractModificationDescription = MyBase.Columns("LabContractModificationDescription")
            Me.columnLabContractModificationID = MyBase.Columns("LabContractModificationID")
            Me.columnLabID = MyBase.Columns("LabID")
            Me.columnLabMethodID = MyBase.Columns("LabMethodID")
            Me.columnLabMethodName = MyBase.Columns("LabMethodName")
            Me.columnLabName = MyBase.Columns("LabName")
            Me.columnLabReceiptDate = MyBase.Columns("LabReceiptDate")
            Me.columnLabReportingBatch = MyBase.Columns("LabReportingBatch")
            Me.columnLabSampleID = MyBase.Columns("LabSampleID")
            Me.columnLocationID = MyBase.Columns("LocationID")
            Me.columnLocationName = MyBase.Columns("LocationName")
            Me.columnMatrixID = MyBase.Columns("MatrixID")
            Me.columnMatrixMedium = MyBase.Columns("MatrixMedium")
            Me.columnMethodBatch = MyBase.Columns("MethodBatch")
            Me.columnMethodCategory = MyBase.Columns("MethodCategory")
            Me.columnMethodCode = MyBase.Columns("MethodCode")
            Me.columnMethodID = MyBase.Columns("MethodID")
            Me.columnMethodLevel = MyBase.Columns("MethodLevel")
            Me.columnMethodModificationDescription = MyBase.Columns("MethodModificationDescription")
            Me.columnMethodModificationID = MyBase.Columns("MethodModificationID")
            Me.columnMethodName = MyBase.Columns("MethodName")
            Me.columnMethodSource = MyBase.Columns("MethodSource")
            Me.columnMethodType = MyBase.Columns("MethodType")
            Me.columnMethodVersion = MyBase.Columns("MethodVersion")
            Me.columnOriginalClientSampleID = MyBase.Columns("OriginalClientSampleID")
            Me.columnOriginalLabSampleID = MyBase.Columns("OriginalLabSampleID")
            Me.columnPhaseAnalyzed = MyBase.Columns("PhaseAnalyzed")
            Me.columnPreservative = MyBase.Columns("Preservative")
            Me.columnProjectID = MyBase.Columns("ProjectID")
            Me.columnProjectName = MyBase.Columns("ProjectName")
            Me.columnQCCategory = MyBase.Columns("QCCategory")
            Me.columnQCLinkage = MyBase.Columns("QCLinkage")
            Me.columnQCType = MyBase.Columns("QCType")
            Me.columnQuarantine = MyBase.Columns("Quarantine")
            Me.columnSamplingBatch = MyBase.Columns("SamplingBatch")
            Me.columnShippingBatch = MyBase.Columns("ShippingBatch")
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnSiteName = MyBase.Columns("SiteName")
            Me.columnStorageBatch = MyBase.Columns("StorageBatch")
            Me.columnCharacteristicType = MyBase.Columns("CharacteristicType")
            Me.columnCharacteristicValue = MyBase.Columns("CharacteristicValue")
            Me.columnCharacteristicUnits = MyBase.Columns("CharacteristicUnits")
            Me.columnCharacteristicComment = MyBase.Columns("CharacteristicComment")
        End Sub
        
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
            Me.columnCharacteristicType = New Global.System.Data.DataColumn("CharacteristicType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacteristicType)
            Me.columnCharacteristicValue = New Global.System.Data.DataColumn("CharacteristicValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacteristicValue)
            Me.columnCharacteristicUnits = New Global.System.Data.DataColumn("CharacteristicUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacteristicUnits)
            Me.columnCharacteristicComment = New Global.System.Data.DataColumn("CharacteristicComment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCharacteristicComment)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("PK_SamplePlusCharacteristics", New Global.System.Data.DataColumn() {Me.columnClientSampleID, Me.columnClientMethodID, Me.columnFiltered, Me.columnCharacteristicType}, false))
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
            Me.columnMatrixMedium.MaxLength = 30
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
            Me.columnCharacteristicType.AllowDBNull = false
            Me.columnCharacteristicType.MaxLength = 20
            Me.columnCharacteristicValue.MaxLength = 20
            Me.columnCharacteristicUnits.MaxLength = 15
            Me.columnCharacteristicComment.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSamplePlusCharacteristicsRow() As SamplePlusCharacteristicsRow
            Return CType(Me.NewRow,SamplePlusCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SamplePlusCharacteristicsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SamplePlusCharacteristicsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SamplePlusCharacteristicsRowChanged(Me, New SamplePlusCharacteristicsRowChangeEvent(CType(e.Row,SamplePlusCharacteristicsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SamplePlusCharacteristicsRowChanging(Me, New SamplePlusCharacteristicsRowChangeEvent(CType(e.Row,SamplePlusCharacteristicsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SamplePlusCharacteristicsRowDeleted(Me, New SamplePlusCharacteristicsRowChangeEvent(CType(e.Row,SamplePlusCharacteristicsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SamplePlusCharacteristicsRowDeleting(Me, New SamplePlusCharacteristicsRowChangeEvent(CType(e.Row,SamplePlusCharacteristicsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSamplePlusCharacteristicsRow(ByVal row As SamplePlusCharacteristicsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
