''' <summary>
''' Each of the five buttons launches a separate executable, minimized but focused, without waiting
''' for it to exit or keeping the process ID that Shell returns.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The bare file name is found through the usual Windows search order; if it is not found,
        ' Shell throws FileNotFoundException, which nothing here catches.
        Shell("WindowTimeRoby1.exe", vbMinimizedFocus)
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Shell("Windowroby1.exe", vbMinimizedFocus)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Shell("Windowrob2.exe", vbMinimizedFocus)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Shell("WindowNetserwer1.exe", vbMinimizedFocus)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Shell("Originel.exe", vbMinimizedFocus)
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
