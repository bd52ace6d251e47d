' The start step for the stand-ins, standing in for their installers' registration: it writes
' AutoCAD's current version under HKEY_CLASSES_ROOT\AutoCAD.Application\CurVer in Mono's own
' registry, where 001's mACADLink looks for an installed AutoCAD. Run: mono ComStandIns.exe
' (Mono's machine registry is /etc/mono/registry, or MONO_REGISTRY_PATH where that is set).
Imports Microsoft.Win32

Public Module Register

    Public Sub Main()
        Registry.SetValue("HKEY_CLASSES_ROOT\AutoCAD.Application\CurVer", "", "AutoCAD.Application.17")
        Console.WriteLine("Registered AutoCAD.Application (CurVer AutoCAD.Application.17).")
    End Sub

End Module
