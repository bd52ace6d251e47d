''' <summary>
''' Does a host's part: creates the plug-in, lets the user place a panel type, prints the file.
''' </summary>
Module Host
    <STAThread()>
    Sub Main()
        Dim tmpFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "INFO_SINGLEPANEL.SIF")
        IO.File.WriteAllText(tmpFile, "")
        Dim pb As Object = CreateObject("DorleFen.Class1")
        pb.LaunchPanelBuilder(tmpFile)
        If IO.File.Exists(tmpFile) Then
            Console.Write(IO.File.ReadAllText(tmpFile))
        Else
            Console.WriteLine("Closed without Place: " & tmpFile & " deleted.")
        End If
    End Sub
End Module
