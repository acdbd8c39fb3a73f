Partial Public Class SEDD
    Inherits Global.System.Data.DataSet

    Partial Public Class AnalysisAnalyteGroupsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_AnalysisGroupID() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalysisGroupIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalysisGroupID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_AnalysisGroupIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_AnalysisType() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalysisTypeColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_AnalysisTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_Analyst() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalystColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Analyst' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_AnalystColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_AnalyzedAmount() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalyzedAmountColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalyzedAmount' in table 'AnalysisAnalyteGroups' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_AnalyzedAmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_AnalyzedAmountUnits() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalyzedAmountUnitsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_AnalyzedAmountUnits' in table 'AnalysisAnalyteGroups' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_AnalyzedAmountUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_AnalyzedDate() As Date
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.A_AnalyzedDateColumn), Date)
            End Get
            Set(ByVal value As Date)
                Me(Me.tableAnalysisAnalyteGroups.A_AnalyzedDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_BackgroundCorrection() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_BackgroundCorrectionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BackgroundCorrection' in table 'AnalysisAnalyteGroups' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_BackgroundCorrectionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_BackgroundRawData() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_BackgroundRawDataColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BackgroundRawData' in table 'AnalysisAnalyteGroups' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_BackgroundRawDataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_BackgroundType() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_BackgroundTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BackgroundType' in table 'AnalysisAnalyteGroups' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_BackgroundTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_BottleID() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_BottleIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_BottleID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_BottleIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientAnalysisID() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientAnalysisIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientAnalysisID' in table 'AnalysisAnalyteGroups' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientAnalysisIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodCode() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodCodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodCode' in table 'AnalysisAnalyteGroups' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodID() As String
            Get
                Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodModificationDescription() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodModificationDescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodModificationDescription' in table 'AnalysisAnalyte" & _
                            "Groups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodModificationDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodModificationID() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodModificationIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodModificationID' in table 'AnalysisAnalyteGroups' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodModificationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodName() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodName' in table 'AnalysisAnalyteGroups' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodSource() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodSourceColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodSource' in table 'AnalysisAnalyteGroups' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ClientMethodVersion() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodVersionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ClientMethodVersion' in table 'AnalysisAnalyteGroups' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ClientMethodVersionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_Column() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ColumnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Column' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ColumnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ColumnInternalDiameter() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ColumnInternalDiameterColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnInternalDiameter' in table 'AnalysisAnalyteGroups' is" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAnalysisAnalyteGroups.A_ColumnInternalDiameterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ColumnInternalDiameterUnits() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ColumnInternalDiameterUnitsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnInternalDiameterUnits' in table 'AnalysisAnalyteGroups' " & _
                            "is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ColumnInternalDiameterUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ColumnLength() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ColumnLengthColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnLength' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAnalysisAnalyteGroups.A_ColumnLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ColumnLengthUnits() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ColumnLengthUnitsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ColumnLengthUnits' in table 'AnalysisAnalyteGroups' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ColumnLengthUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Comment' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_CommentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_ConfirmationAnalysisID() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_ConfirmationAnalysisIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_ConfirmationAnalysisID' in table 'AnalysisAnalyteGroups' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_ConfirmationAnalysisIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_Counts() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_Counts' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertainty() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertainty' in table 'AnalysisAnalyteGroups' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertaintyConfidenceLevel() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyConfidenceLevelColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyConfidenceLevel' in table 'AnalysisAnalyteGr" & _
                            "oups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyConfidenceLevelColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertaintyDetermination() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyDeterminationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyDetermination' in table 'AnalysisAnalyteGroup" & _
                            "s' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyDeterminationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertaintyIntervalType() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyIntervalTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyIntervalType' in table 'AnalysisAnalyteGroups" & _
                            "' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyIntervalTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertaintyLimitHigh() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyLimitHighColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyLimitHigh' in table 'AnalysisAnalyteGroups'" & _
                            " is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyLimitHighColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertaintyLimitLow() As Double
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyLimitLowColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyLimitLow' in table 'AnalysisAnalyteGroups' i" & _
                            "s DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyLimitLowColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUncertaintyType() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUncertaintyType' in table 'AnalysisAnalyteGroups' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUncertaintyTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_CountsUnits() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_CountsUnitsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_CountsUnits' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_CountsUnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_DetectorID() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_DetectorIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DetectorID' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_DetectorIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property A_DetectorType() As String
            Get
                Try
                    Return CType(Me(Me.tableAnalysisAnalyteGroups.A_DetectorTypeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'A_DetectorType' in table 'AnalysisAnalyteGroups' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableAnalysisAnalyteGroups.A_DetectorTypeColumn) = value
            End Set
        End Property
    End Class

End Class
