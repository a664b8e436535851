''' <summary>
''' Launcher form in which each button starts one external target: four handlers run executables
''' from a files subfolder beside the application, and one passes a web address to Process.Start.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
       
        ' Combining with the application's directory, not the working directory, means these
        ' launches find the files wherever the app is started from.
        Process.Start(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "files/chrome.exe"))
       
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Process.Start(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "files/vb_web.exe"))

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Process.Start("http://www.ac-web.org/forums/forumdisplay.php?108-Core-Binaries")

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Process.Start(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "files/nplus.exe"))

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Process.Start(System.IO.Path.Combine(My.Application.Info.DirectoryPath, "files/HSQL.exe"))

    End Sub

End Class
