Imports System.Drawing

Module Program

    Sub Main()
        ' Prints the dimensions of a sample of weather icons plus a logo, all loaded from the
        ' project's resources.
        Show("defaultweathericonset_0", My.Resources.defaultweathericonset_0)
        Show("defaultweathericonset_27_1", My.Resources.defaultweathericonset_27_1)
        Show("defaultweathericonset_na", My.Resources.defaultweathericonset_na)
        Show("TWClogo_64px", My.Resources.TWClogo_64px)
        ' These module-level values are written to the console unchanged.
        Console.WriteLine("partner id: {0}", sWeatherPartnerID)
        Console.WriteLine("partner key: {0}", sWeatherPartnerKey)
    End Sub

    Private Sub Show(name As String, image As Bitmap)
        Console.WriteLine("{0}: {1} x {2}", name, image.Width, image.Height)
    End Sub

End Module
