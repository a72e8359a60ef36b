''' <summary>
''' Prints the pixel size of four embedded bitmap resources, switching the resource culture to fr-FR
''' before reading the last one so that lookup uses that culture.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("carte1: " & Global.My.Resources.carte1.Size.ToString())
        Console.WriteLine("DosCarte: " & Global.My.Resources.DosCarte.Size.ToString())
        Console.WriteLine("ciel étoile: " & Global.My.Resources.ciel_étoile.Size.ToString())
        Global.My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Console.WriteLine("FondCielRosé (fr-FR): " & Global.My.Resources.FondCielRosé.Size.ToString())
    End Sub
End Module
