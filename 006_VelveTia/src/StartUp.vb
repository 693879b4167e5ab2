''' <summary>
''' Entry point: runs StartUpOTIIS on a single-threaded apartment thread, which Windows Forms needs.
''' </summary>
Module StartUp

    <STAThread()>
    Public Sub Main()
        StartUpOTIIS()
    End Sub


End Module
