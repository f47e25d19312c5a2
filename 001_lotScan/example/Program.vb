Imports lotScan

''' <summary>
''' Opens the scan dialog and, once it is closed, prints how it was closed and its outputs.
''' </summary>
Module Program
    <STAThread()>
    Sub Main()
        Using dialog As New frmScanDialog()
            Console.WriteLine("DialogResult: " & dialog.ShowDialog().ToString())
            Console.WriteLine("cretaed_File: " & dialog.cretaed_File)
            Console.WriteLine("imageWidth: " & dialog.imageWidth & ", imageHeight: " & dialog.imageHeight)
        End Using
    End Sub
End Module
