' Stand-in for the update installer that the update server hands out as qrcc.exe and that the
' program starts after the download (frmAutoUpdate): it says that it was started, and ends.
Public Module Program

    Sub Main()
        Console.WriteLine("The update installer was started: " & Reflection.Assembly.GetExecutingAssembly().Location)
    End Sub

End Module
