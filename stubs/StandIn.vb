''' <summary>
''' Stand-in for WindowTimeRoby1.exe, Windowroby1.exe, Windowrob2.exe and Originel.exe, programs that are not in this
''' repository: a plain window titled with the file name it was started as.
''' </summary>
Module StandIn
    Sub Main()
        Dim window As New System.Windows.Forms.Form()
        window.Text = System.IO.Path.GetFileName(System.Reflection.Assembly.GetEntryAssembly().Location)
        System.Windows.Forms.Application.Run(window)
    End Sub
End Module
