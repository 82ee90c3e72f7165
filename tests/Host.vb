Imports tvSettings

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main form as the start does, on the Windows release that the registry
''' stand-in in stubs/ is set to.
''' </summary>
Module Host
    Function Stub(name As String) As String
        Return IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", name))
    End Function

    Function LoadMain(release As String) As frm_Main
        Using p = Process.Start(New ProcessStartInfo("bash", """" & Stub("windows-release.sh") & """ " & release) With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
        Dim f = tvSettings.My.MyProject.Forms.frm_Main
        f.Show()
        Return f
    End Function
End Module
