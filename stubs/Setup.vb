' Stand-in for the product's setup program (bin\setup.exe, downloaded as cai.exe) and for the
' question-data installer (dat\install_files.exe): prints its name and folder, and exits 0.
Module Setup
    Sub Main()
        Dim self As String = System.Reflection.Assembly.GetExecutingAssembly().Location
        Console.WriteLine(System.IO.Path.GetFileName(self) + " : " + System.IO.Path.GetDirectoryName(self))
    End Sub
End Module
