''' <summary>
''' The program's start: loads an SEDD XML file through the handler, applies grid edits given as
''' Table:row:Column=value, prints every error, and with --save FILE writes the rows back, with
''' --create makes and prints the target records.
''' </summary>
Module Program
    ''' <summary>
    ''' Returns 2 for missing arguments or a malformed edit, and 0 otherwise; exceptions from
    ''' loading, editing or saving are not caught here.
    ''' </summary>
    Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: example <file.xml> [Table:row:Column=value ...] [--save out.xml] [--create]")
            Return 2
        End If
        Dim host As New Host()
        host.Load(args(0))
        Dim saveFile As String = Nothing
        Dim create As Boolean = False
        Dim i As Integer = 1
        While i < args.Length
            If args(i) = "--save" Then
                i += 1
                ' --save takes the next argument as the output file, and a later --save replaces
                ' an earlier one.
                saveFile = args(i)
            ElseIf args(i) = "--create" Then
                create = True
            Else
                ' Row is digits counted from 1, as ErrorLines prints it. The value is everything
                ' after the first "=", and may be empty, which Edit stores as null; for example,
                ' ReportedResults:2:QCType= clears that cell.
                Dim edit As Match = Regex.Match(args(i), "^(\w+):(\d+):(\w+)=(.*)$")
                If Not edit.Success Then
                    Console.Error.WriteLine("not an edit (Table:row:Column=value): " & args(i))
                    Return 2
                End If
                ' Cleared before each edit so that each printed list holds only that edit's
                ' callbacks.
                host.Refreshed.Clear()
                host.Edit(edit.Groups(1).Value, CInt(edit.Groups(2).Value), edit.Groups(3).Value, edit.Groups(4).Value)
                Console.WriteLine("edited {0}; refreshed: {1}", args(i), String.Join(", ", host.Refreshed))
            End If
            i += 1
        End While

        ' Errors are collected only after every edit has run, so they reflect the final state of
        ' the rows.
        Dim lines As List(Of String) = host.ErrorLines()
        For Each line As String In lines
            Console.WriteLine(line)
        Next
        Console.WriteLine("{0} errors", lines.Count)

        If saveFile IsNot Nothing Then
            host.Save(saveFile)
            Console.WriteLine("saved " & saveFile)
        End If
        If create Then
            For Each table As DataTable In host.Create().Tables
                For Each row As DataRow In table.Rows
                    Console.WriteLine("{0}: {1}", table.TableName, String.Join(", ", table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName & "=" & row(c).ToString())))
                Next
            Next
        End If
        Return 0
    End Function
End Module
