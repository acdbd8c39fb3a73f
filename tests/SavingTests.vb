''' <summary>Saving an SEDD XML file: the round trip, the DateFormat element, the save query and the XPaths.</summary>
Public Class SavingTests
    <Fact>
    Public Sub ASavedFileLoadsBackToTheSameRowsAndErrors()
        ' The header gives the DateFormat MM/DD/YYYY HH:MM:SS, so the collected date is parsed on
        ' load and must be written back in a form that loads to the same cell.
        Dim host As Host = LoadXml("<SEDD><Header><DateFormat>MM/DD/YYYY HH:MM:SS</DateFormat><LabID>L1</LabID></Header>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-1</ClientSampleID><MatrixID>GW</MatrixID><CollectedDate>03/15/2020 14:30:00</CollectedDate></SamplePlusCharacteristics>" &
            "<ReportedResults><ClientSampleID>MW-1</ClientSampleID><RR_Result>5</RR_Result></ReportedResults></SEDD>")
        Dim file As String = IO.Path.GetTempFileName()
        ' The file is saved to a temp file and loaded into a fresh host before being deleted.
        host.Save(file)
        Dim back As New Host()
        back.Load(file)
        IO.File.Delete(file)
        For Each table As DataTable In host.Efd.Tables
            ' Every table must come back with the same rows, compared value by value in column
            ' order.
            Assert.Equal(table.Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray), back.Efd.Tables(table.TableName).Rows.Cast(Of DataRow)().Select(Function(r) r.ItemArray))
        Next
        ' The file yields two error lines, and the reloaded host reports the same lines.
        Assert.Equal(2, host.ErrorLines().Count)
        Assert.Equal(host.ErrorLines(), back.ErrorLines())
    End Sub

    <Fact>
    Public Sub DateFormatElementIsAddedFilledOrLeft()
        Dim handler As New SEDDHandler()
        Dim table As New EddTable("Header")
        Dim column As New EddColumn("DateFormat") With {.XmlXPath = "DateFormat"}
        table.Columns.Add(column)
        Dim row As DataRow = table.NewRow()
        ' When no format is given, the one written is the current culture's short date pattern
        ' followed by HH:mm:ss.
        Dim defaultFormat As String = Globalization.DateTimeFormatInfo.CurrentInfo.ShortDatePattern & " HH:mm:ss"
        Dim doc As New XmlDocument()
        ' There are three Header sections: one without DateFormat, one with it empty and one
        ' already filled.
        doc.LoadXml("<SEDD><Header/><Header><DateFormat/></Header><Header><DateFormat>YYYY</DateFormat></Header></SEDD>")
        For Each section As XmlNode In doc.DocumentElement.ChildNodes
            handler.CustomColumnSaving(column, section, row, doc, Nothing)
        Next
        ' Missing and empty elements both get the default, and a filled one is left alone. The
        ' total of three shows that one element was added and none was duplicated.
        Assert.Equal({defaultFormat, defaultFormat, "YYYY"}, doc.SelectNodes("/SEDD/Header/DateFormat").Cast(Of XmlNode)().Select(Function(n) n.InnerText))
        Assert.Equal(3, doc.SelectNodes("//DateFormat").Count)
    End Sub

    <Fact>
    Public Sub SaveQueryForAnAnalysisSectionSkipsParentsThatHoldOne()
        Dim handler As New SEDDHandler()
        Dim analysis As New EddTable("Analysis")
        ' For the Analysis table, not(Analysis) joins the last step's predicate with "and", or
        ' becomes a new predicate when that step has none, so a parent already holding an Analysis
        ' is skipped. The predicate on /SEDD stays where it is.
        Assert.Equal("/SEDD/Sample[@ID='1' and not(Analysis)]", handler.UpdateSaveQuery(analysis, "/SEDD/Sample[@ID='1']", Nothing))
        Assert.Equal("/SEDD[@x='1']/Sample[not(Analysis)]", handler.UpdateSaveQuery(analysis, "/SEDD[@x='1']/Sample", Nothing))
        ' Other tables keep the query unchanged.
        Assert.Equal("/SEDD/Sample", handler.UpdateSaveQuery(New EddTable("SamplePlusCharacteristics"), "/SEDD/Sample", Nothing))
    End Sub

    <Fact>
    Public Sub CharacteristicSectionsSaveWhereTheyLoad()
        Dim handler As New SEDDHandler()
        Dim table As New EddTable("PrepPlusCleanCharacteristics")
        Dim result As New EddColumn("A_PPC_Result") With {.XmlXPath = "../Result"}
        Dim amount As New EddColumn("A_PPC_FinalAmount") With {.XmlXPath = "./Amount"}
        Dim value As New EddColumn("A_PPC_C_CharacteristicValue") With {.XmlXPath = "./Value"}
        table.Columns.AddRange({result, amount, value})
        Dim doc As New XmlDocument()
        doc.LoadXml("<Prep><Characteristic/></Prep>")
        Dim node As XmlNode = doc.DocumentElement.FirstChild
        ' Saving mirrors loading: on the Characteristic element, non-characteristic columns gain
        ' one ../, while the A_PPC_C_ column keeps its path.
        Assert.Equal("../../Result", handler.GetSavingColumnXpath(result, node))
        Assert.Equal("../Amount", handler.GetSavingColumnXpath(amount, node))
        Assert.Equal("./Value", handler.GetSavingColumnXpath(value, node))
        node = doc.DocumentElement
        ' On the Prep element itself, the path is used as written.
        Assert.Equal("../Result", handler.GetSavingColumnXpath(result, node))
    End Sub
End Class
