Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_BottleID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_BottleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_BottleID' in table 'PrepPlusCleanCharacteristics'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_BottleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_CleanedUpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CleanedUpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_CleanedUpDate' in table 'PrepPlusCleanCharacteristics'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CleanedUpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_CleanupBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CleanupBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_CleanupBatch' in table 'PrepPlusCleanCharacteristics'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CleanupBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_CleanupType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CleanupTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_CleanupType' in table 'PrepPlusCleanCharacteristics'" & _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CleanupTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ClientMethodCode' in table 'PrepPlusCleanCharacteristi"& _ 
                            "cs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodID() As String
            Get
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ClientMethodModificationDescription' in table 'Prep"& _ 
                            "PlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ClientMethodModificationID' in table 'PrepPlusCleanCha"& _ 
                            "racteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ClientMethodName' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ClientMethodSource' in table 'PrepPlusCleanCharacteris"& _ 
                            "tics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ClientMethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ClientMethodVersion' in table 'PrepPlusCleanCharacteris"& _ 
                            "tics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_Comment' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_Efficiency() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_EfficiencyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_Efficiency' in table 'PrepPlusCleanCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_EfficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_FinalAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_FinalAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_FinalAmount' in table 'PrepPlusCleanCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_FinalAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_FinalAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_FinalAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_FinalAmountUnits' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_FinalAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_InitialAmount() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_InitialAmountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_InitialAmount' in table 'PrepPlusCleanCharacteristics' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_InitialAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_InitialAmountUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_InitialAmountUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_InitialAmountUnits' in table 'PrepPlusCleanCharacterist"& _ 
                            "ics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_InitialAmountUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_LabID() As String
            Get
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_LabMethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabMethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_LabMethodID' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_LabMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_LabMethodName' in table 'PrepPlusCleanCharacteristics' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_LabName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_LabName' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_LotNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LotNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_LotNumber' in table 'PrepPlusCleanCharacteristics' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_LotNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodCode' in table 'PrepPlusCleanCharacteristics' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodID' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodModificationDescription' in table 'PrepPlusClean"& _ 
                            "Characteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodModificationID' in table 'PrepPlusCleanCharacteri"& _ 
                            "stics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodName' in table 'PrepPlusCleanCharacteristics' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodSource' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_MethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_MethodVersion' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_MethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_PreparationPlusCleanupType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparationPlusCleanupTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_PreparationPlusCleanupType' in table 'PrepPlusCleanCha"& _ 
                            "racteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparationPlusCleanupTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_PreparationType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparationTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_PreparationType' in table 'PrepPlusCleanCharacteristics"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparationTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_PreparedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_PreparedDate' in table 'PrepPlusCleanCharacteristics' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_PreparationBatch() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparationBatchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_PreparationBatch' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_PreparationBatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_PPC_ProcedureID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ProcedureIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_PPC_ProcedureID' in table 'PrepPlusCleanCharacteristics' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_PPC_ProcedureIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
