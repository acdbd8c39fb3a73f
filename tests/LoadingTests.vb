''' <summary>Loading an SEDD XML file: dates in the file's own DateFormat and the characteristic XPaths.</summary>
Public Class LoadingTests
    Private Shared Function LoadDate(ByVal dateFormat As String, ByVal value As String) As String
        Dim host As Host = LoadXml("<SEDD><Header><DateFormat>" & dateFormat & "</DateFormat></Header>" &
            "<SamplePlusCharacteristics><ClientSampleID>MW-1</ClientSampleID><CollectedDate>" & value & "</CollectedDate></SamplePlusCharacteristics></SEDD>")
        ' The table keeps CollectedDate as text, so the loaded cell is returned as it reads.
        Return host.Efd.Tables("SamplePlusCharacteristics").Rows(0)("CollectedDate")
    End Function

    ''' <summary>The text a String cell holds for a parsed date.</summary>
    Private Shared Function Parsed(ByVal value As Date) As String
        ' A parsed date is stored as its current-culture text, so the expected values go through
        ' the same conversion.
        Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
    End Function

    <Fact>
    Public Sub DatesAreReadInTheFilesOwnDateFormat()
        Assert.Equal(Parsed(#3/15/2020 2:30:00 PM#), LoadDate("MM/dd/yyyy HH:mm:ss", "03/15/2020 14:30:00"))
        ' Upper-case tokens are accepted: DD and YYYY read as day and year, and MM after HH reads
        ' as minutes, giving 14:30.
        Assert.Equal(Parsed(#3/15/2020 2:30:00 PM#), LoadDate("MM/DD/YYYY HH:MM:SS", "03/15/2020 14:30:00"))
        ' With hh, the hour 02 reads as 2 AM.
        Assert.Equal(Parsed(#3/15/2020 2:30:00 AM#), LoadDate("MM/DD/YYYY hh:mm:ss", "03/15/2020 02:30:00"))
        Assert.Equal(Parsed(#3/15/2020 2:30:00 PM#), LoadDate("M/D/YYYY H:MM:SS", "3/15/2020 14:30:00"))
        ' The order comes from the format, so 15/3/2020 under D/M/YYYY is 15 March.
        Assert.Equal(Parsed(#3/15/2020#), LoadDate("D/M/YYYY", "15/3/2020"))
        ' Text that does not parse under the format is kept as written, and so is any text when
        ' DateFormat is empty.
        Assert.Equal("soon", LoadDate("MM/DD/YYYY", "soon"))
        Assert.Equal("03/15/2020", LoadDate("", "03/15/2020"))
    End Sub

    <Fact>
    Public Sub CharacteristicElementsReadTheirSiblingsAndParents()
        Dim handler As New SEDDHandler()
        Dim table As New EddTable("HandlingCharacteristics")
        Dim result As New EddColumn("H_Result") With {.XmlXPath = "../Result"}
        Dim amount As New EddColumn("H_InitialAmount") With {.XmlXPath = "./Amount"}
        Dim characteristic As New EddColumn("H_C_CharacteristicType") With {.XmlXPath = "./Type"}
        table.Columns.AddRange({result, amount, characteristic})
        Dim doc As New XmlDocument()
        doc.LoadXml("<Handling><Characteristic/><Other/></Handling>")
        Dim node As XmlNode = doc.DocumentElement.FirstChild
        ' On the Characteristic element, a non-characteristic column's path gains one ../, so
        ' ../Result becomes ../../Result; the H_C_ column keeps its own path.
        Assert.Equal("../../Result", handler.GetLoadingColumnXpath("f.xml", result, node))
        Assert.Equal("../Amount", handler.GetLoadingColumnXpath("f.xml", amount, node))
        Assert.Equal("./Type", handler.GetLoadingColumnXpath("f.xml", characteristic, node))
        node = doc.DocumentElement.LastChild
        ' On any other element the path is left as written.
        Assert.Equal("./Amount", handler.GetLoadingColumnXpath("f.xml", amount, node))
        Dim other As New EddTable("ReportedResults")
        Dim plain As New EddColumn("RR_Result") With {.XmlXPath = "../Result"}
        other.Columns.Add(plain)
        node = doc.DocumentElement.FirstChild
        ' A ReportedResults column keeps its path even on a Characteristic element.
        Assert.Equal("../Result", handler.GetLoadingColumnXpath("f.xml", plain, node))
    End Sub
End Class
