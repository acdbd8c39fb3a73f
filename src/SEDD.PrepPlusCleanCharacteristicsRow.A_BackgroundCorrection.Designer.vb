Option Strict Off
Option Explicit On

Partial Public Class SEDD
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PrepPlusCleanCharacteristicsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_BackgroundCorrection() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_BackgroundCorrectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BackgroundCorrection' in table 'PrepPlusCleanCharacterist"& _ 
                            "ics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_BackgroundCorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_BackgroundRawData() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_BackgroundRawDataColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BackgroundRawData' in table 'PrepPlusCleanCharacteristics"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_BackgroundRawDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_BackgroundType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_BackgroundTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BackgroundType' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_BackgroundTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_BottleID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_BottleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BottleID' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_BottleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientAnalysisID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientAnalysisIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientAnalysisID' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodCode' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodID() As String
            Get
                Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodIDColumn),String)
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodModificationDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodModificationDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodModificationDescription' in table 'PrepPlusCl"& _ 
                            "eanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodModificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodModificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodModificationID' in table 'PrepPlusCleanCharact"& _ 
                            "eristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodModificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodName' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodSource() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodSource' in table 'PrepPlusCleanCharacteristics'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ClientMethodVersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodVersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodVersion' in table 'PrepPlusCleanCharacteristi"& _ 
                            "cs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ClientMethodVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Column() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Column' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ColumnInternalDiameter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnInternalDiameterColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnInternalDiameter' in table 'PrepPlusCleanCharacteris"& _ 
                            "tics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnInternalDiameterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ColumnInternalDiameterUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnInternalDiameterUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnInternalDiameterUnits' in table 'PrepPlusCleanCharact"& _ 
                            "eristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnInternalDiameterUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ColumnLength() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnLengthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnLength' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ColumnLengthUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnLengthUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnLengthUnits' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ColumnLengthUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Comment' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_ConfirmationAnalysisID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_ConfirmationAnalysisIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ConfirmationAnalysisID' in table 'PrepPlusCleanCharacteristi"& _ 
                            "cs' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_ConfirmationAnalysisIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Counts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Counts' in table 'PrepPlusCleanCharacteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertainty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertainty' in table 'PrepPlusCleanCharacteristics' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyConfidenceLevel() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyConfidenceLevelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyConfidenceLevel' in table 'PrepPlusCleanCh"& _ 
                            "aracteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyDetermination() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyDeterminationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyDetermination' in table 'PrepPlusCleanChara"& _ 
                            "cteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyDeterminationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyIntervalType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyIntervalTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyIntervalType' in table 'PrepPlusCleanChara"& _ 
                            "cteristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyIntervalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyLimitHigh() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyLimitHighColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyLimitHigh' in table 'PrepPlusCleanCharacte"& _ 
                            "ristics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyLimitHighColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyLimitLow() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyLimitLowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyLimitLow' in table 'PrepPlusCleanCharacteri"& _ 
                            "stics' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyLimitLowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUncertaintyType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyType' in table 'PrepPlusCleanCharacteristic"& _ 
                            "s' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUncertaintyTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_CountsUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUnits' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_CountsUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DetectorID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_DetectorIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DetectorID' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_DetectorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DetectorType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_DetectorTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DetectorType' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_DetectorTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_DilutionFactor() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_DilutionFactorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DilutionFactor' in table 'PrepPlusCleanCharacteristics' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_DilutionFactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Efficiency() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_EfficiencyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Efficiency' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_EfficiencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_HeatedPurge() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_HeatedPurgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_HeatedPurge' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_HeatedPurgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_Inclusion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePrepPlusCleanCharacteristics.A_InclusionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Inclusion' in table 'PrepPlusCleanCharacteristics' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePrepPlusCleanCharacteristics.A_InclusionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
