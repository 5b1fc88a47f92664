''' <summary>
''' Prints the name and pixel size of each bitmap resource read through the generated resource
''' properties, then switches the resource culture to fr-FR and reads PLAY1U again by name through
''' the resource manager.
''' </summary>
Module Program
    Sub Main()
        Show("BACKGROUND1_POR", Global.My.Resources.BACKGROUND1_POR)
        Show("LIPROMPT", Global.My.Resources.LIPROMPT)
        Show("PLAY1D", Global.My.Resources.PLAY1D)
        Show("PLAY1R", Global.My.Resources.PLAY1R)
        Show("PLAY1U", Global.My.Resources.PLAY1U)
        Show("TMIN1D", Global.My.Resources.TMIN1D)
        Show("TMIN1U", Global.My.Resources.TMIN1U)
        Show("TQUIT1D", Global.My.Resources.TQUIT1D)
        Show("TQUIT1U", Global.My.Resources.TQUIT1U)
        ' Culture is shared state, so every later resource read in the process uses fr-FR.
        Global.My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Console.WriteLine("Culture {0}:", Global.My.Resources.Culture.Name)
        Show("PLAY1U", Global.My.Resources.ResourceManager.GetObject("PLAY1U", Global.My.Resources.Culture))
    End Sub

    Sub Show(name As String, image As System.Drawing.Bitmap)
        Console.WriteLine("{0} {1}x{2}", name, image.Width, image.Height)
    End Sub
End Module
