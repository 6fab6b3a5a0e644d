' Stand-in for the flight simulator, a host program that is not rebuilt here. Started as fsx.exe
' from the simulator folder, it records that it was started by adding a line to fsx_started.txt
' beside itself, then ends.

Module Simulator
    Sub Main()
        Dim folder As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
        IO.File.AppendAllText(IO.Path.Combine(folder, "fsx_started.txt"), "started " & DateTime.Now.ToString("s") & Environment.NewLine)
    End Sub
End Module
