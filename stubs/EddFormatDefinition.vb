' Stand-in for the host program's library (EarthSoft.EDP), which can't be had here: a loaded
' format definition, whose tables hold the deliverable's rows.
Namespace EarthSoft.EDP

    Public Class EddFormatDefinition
        Inherits System.Data.DataSet

        ''' <summary>The format's XML schema, with its includes read.</summary>
        Public Property Schema As System.Xml.Schema.XmlSchema
        ''' <summary>The host's reference tables.</summary>
        Public Property package As System.Data.DataSet
        ''' <summary>Prefixes that mark a row as a comment.</summary>
        Public Property CommentIndicator As New System.Collections.Generic.List(Of String)
    End Class

End Namespace
