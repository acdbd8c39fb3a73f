' Stand-in for the host program's library (EarthSoft.EDP), which can't be had here: a column's
' list of allowed values.
Namespace EarthSoft.EDP

    Public Class EddEnumeration
        Inherits System.Collections.Generic.List(Of String)
    End Class

End Namespace
