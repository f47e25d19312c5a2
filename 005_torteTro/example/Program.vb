Imports torteTro

''' <summary>
''' Prints the MX record file name and path of each domain given on the command line.
''' </summary>
Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("usage: mono torteTroExample.exe domain [domain ...]")
            Return 1
        End If
        For Each domain In args
            Dim rec As New albevanMxRecords With {.domain = domain}
            Console.WriteLine(rec.fileName & "  " & rec.mxRecords_Path)
        Next
        Return 0
    End Function
End Module
