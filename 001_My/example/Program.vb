Imports System.Drawing

Module Program

    Sub Main()
        ' Prints the runtime type name of My.Settings and whether it reports synchronized access,
        ' before Save persists the settings.
        Console.WriteLine("settings: {0}, synchronized: {1}", My.Settings.GetType().FullName, My.Settings.IsSynchronized)
        My.Settings.Save()
        Console.WriteLine("settings saved")
        Show("play", My.Resources.play)
        Show("_next", My.Resources._next)
        Show("help", My.Resources.help)
        Show("rating5", My.Resources.rating5)
    End Sub

    ''' <summary>
    ''' Prints only the bitmap's pixel dimensions; a Nothing image would throw here.
    ''' </summary>
    Private Sub Show(name As String, image As Bitmap)
        Console.WriteLine("{0}: {1} x {2}", name, image.Width, image.Height)
    End Sub

End Module
