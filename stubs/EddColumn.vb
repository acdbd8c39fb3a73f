' Stand-in for the host program's library (EarthSoft.EDP), which can't be had here: a column of
' the format definition with the settings that loading and checking read.
Namespace EarthSoft.EDP

    Public Class EddColumn
        Inherits System.Data.DataColumn

        Public Enum DateTimeTypes
            [Date]
            DateTime
            Time
        End Enum

        ''' <summary>Allowed values; Nothing when the column takes any value.</summary>
        Public Property Enumeration As EddEnumeration
        ''' <summary>Where the column's value lies, relative to its row's element.</summary>
        Public Property XmlXPath As String = String.Empty
        ''' <summary>The type the format defines for the column's values.</summary>
        Public Property DefinedTypeCode As System.TypeCode = System.TypeCode.String
        Public Property DateTimeType As DateTimeTypes = DateTimeTypes.Date

        Public Sub New(ByVal columnName As String)
            MyBase.New(columnName, GetType(String))
        End Sub
    End Class

End Namespace
