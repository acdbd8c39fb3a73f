' Stand-in for the host program's library (EarthSoft.EDP), which can't be had here: the base class
' of a format's handler. The host calls its Overridable members; the handler records errors
' through AddError and RemoveError and translates values through Remap.

Namespace EarthSoft.EDP

    Public Class EddCustomHandler

        ''' <summary>The key of a test record that the test look-ups filter on.</summary>
        Public Structure TestAlternateKey
            Public sample_id As Integer
            Public analytic_method As String
            Public fraction As String
            Public column_number As String
            Public test_type As String
            Public analysis_date As Date
        End Structure

        Private ReadOnly cellErrors As New Dictionary(Of DataRow, Dictionary(Of DataColumn, List(Of EddErrors)))

        ''' <summary>Records one code on one cell; a code already there is kept once.</summary>
        Public Sub AddError(ByVal row As DataRow, ByVal column As DataColumn, ByVal code As EddErrors)
            If Not cellErrors.ContainsKey(row) Then cellErrors(row) = New Dictionary(Of DataColumn, List(Of EddErrors))
            If Not cellErrors(row).ContainsKey(column) Then cellErrors(row)(column) = New List(Of EddErrors)
            If Not cellErrors(row)(column).Contains(code) Then cellErrors(row)(column).Add(code)
        End Sub

        ''' <summary>Drops one code from one cell, leaving the cell's other codes.</summary>
        Public Sub RemoveError(ByVal row As DataRow, ByVal column As DataColumn, ByVal code As EddErrors)
            If cellErrors.ContainsKey(row) AndAlso cellErrors(row).ContainsKey(column) Then cellErrors(row)(column).Remove(code)
        End Sub

        ''' <summary>The codes recorded on one cell, in the order they were added.</summary>
        Public Function GetErrors(ByVal row As DataRow, ByVal column As DataColumn) As IList(Of EddErrors)
            If cellErrors.ContainsKey(row) AndAlso cellErrors(row).ContainsKey(column) Then Return cellErrors(row)(column).AsReadOnly()
            Return New List(Of EddErrors)
        End Function

        ''' <summary>
        ''' The host's value translation: the value's internal_value in the target DataSet's rt_remap
        ''' table, under the code that RemapCode gives and the target column; a value with no entry,
        ''' or no rt_remap table, passes unchanged.
        ''' </summary>
        Public Function Remap(ByVal value As String, ByVal sourceColumn As String, ByVal eddRow As DataRow, ByVal targetColumn As String, ByVal targetRow As DataRow) As String
            Dim remapTable As DataTable = targetRow.Table.DataSet.Tables("rt_remap")
            If remapTable Is Nothing Then Return value
            Dim code As String = RemapCode(sourceColumn, eddRow, targetColumn, targetRow)
            For Each entry As DataRow In remapTable.Rows
                If entry("remap_code").ToString() = code AndAlso entry("target_column").ToString() = targetColumn AndAlso entry("external_value").ToString() = value Then
                    Return entry("internal_value").ToString()
                End If
            Next
            Return value
        End Function

        Public Overridable Sub AddDataHandlers(ByRef Efd As EddFormatDefinition)
        End Sub

        ''' <summary>A readable text for a code, made from its name.</summary>
        Public Overridable Function ErrorMessage(ByVal err As EddErrors) As String
            Dim name As String = err.ToString()
            If name.StartsWith("ERR") Then Return "Error " & CInt(err).ToString() & "."
            Return System.Text.RegularExpressions.Regex.Replace(name, "(?<=[a-z])(?=[A-Z])", " ") & "."
        End Function

        Public Overridable Sub Grid_AfterCellUpdate(ByVal sender As Object, ByVal e As Object, ByVal edp As Object)
        End Sub

        Public Overridable Function RemapCode(ByVal sourceColumn As String, ByVal eddRow As DataRow, ByVal targetColumn As String, ByVal targetRow As DataRow) As String
            Return String.Empty
        End Function

        Public Overridable Function GetLoadingColumnXpath(ByVal filename As String, ByVal column As EddColumn, ByRef sectionNode As XmlNode) As String
            Return column.XmlXPath
        End Function

        Public Overridable Sub CustomColumnLoading(ByVal filename As String, ByVal column As EddColumn, ByRef parentNode As XmlNode, ByVal eddRow As DataRow, ByVal xNsp As XmlNamespaceManager)
        End Sub

        Public Overridable Function GetSavingColumnXpath(ByVal column As EddColumn, ByRef currentNode As XmlNode) As String
            Return column.XmlXPath
        End Function

        Public Overridable Function UpdateSaveQuery(ByVal section As EddTable, ByVal rowParentQuery As String, ByVal eddRow As DataRow) As String
            Return rowParentQuery
        End Function

        Public Overridable Sub CustomColumnSaving(ByVal column As EddColumn, ByRef sectionNode As XmlNode, ByVal eddRow As DataRow, ByRef xDoc As XmlDocument, ByVal xNsp As XmlNamespaceManager)
        End Sub
    End Class

End Namespace
