''' <summary>
''' Example host: creates the TLE plug-in by its COM name and launches it on a project file.
''' Usage: LaunchHost.exe [path of a .csn file] (Demo.csn beside the program by default).
''' </summary>
Module Program
    <STAThread()>
    Sub Main(ByVal args() As String)
        Dim csnFile As String = If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Demo.csn"))
        Dim PanelBuilder As Object = CreateObject("ZenneRex.cSELNOREL_Euro")
        Console.WriteLine("LaunchPanelBuilder(" & csnFile & ") = " & CStr(PanelBuilder.LaunchPanelBuilder(csnFile)))
    End Sub
End Module
