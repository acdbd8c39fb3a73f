' Stand-in for the host program's library (EarthSoft.Common), which can't be had here: the host's
' message display, written to standard error.
Namespace EarthSoft.Common

    Public Class Message
        Public Shared Sub Show(ByVal ex As System.Exception)
            System.Console.Error.WriteLine(ex.Message)
        End Sub
    End Class

End Namespace
