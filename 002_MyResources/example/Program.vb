Imports System.Drawing

Module Program

    Sub Main()
        ' Each call loads an embedded image through its resource property and prints its width and
        ' height.
        Show("play", My.Resources.play)
        Show("pause", My.Resources.pause)
        Show("_stop", My.Resources._stop)
        Show("rating3", My.Resources.rating3)
    End Sub

    Private Sub Show(name As String, image As Bitmap)
        Console.WriteLine("{0}: {1} x {2}", name, image.Width, image.Height)
    End Sub

End Module
