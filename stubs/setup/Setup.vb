' Stand-in for the RZ-EC4 driver installer, which is not this program's: it installs nothing,
' it appends one line to setup.log in the current directory so that one sees it was started.
Module Setup
    Sub Main()
        IO.File.AppendAllText("setup.log", "RZ-EC4 driver setup ran" & Environment.NewLine)
    End Sub
End Module
