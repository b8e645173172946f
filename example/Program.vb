''' <summary>
''' Prints the resource manager's base name and the pixel size of nine embedded images read through
''' the typed resource properties, then repeats one lookup under a German culture override before
''' clearing it.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("Base name: " & My.Resources.ResourceManager.BaseName)
        Dim images = {("button", My.Resources.button), ("button151", My.Resources.button151),
                      ("button1hover", My.Resources.button1hover), ("button1hover1", My.Resources.button1hover1),
                      ("button1press", My.Resources.button1press), ("button24", My.Resources.button24),
                      ("button2hover", My.Resources.button2hover), ("button2press", My.Resources.button2press),
                      ("Overclocking_Calcultaor", My.Resources.Overclocking_Calcultaor)}
        For Each image In images
            Console.WriteLine($"{image.Item1}: {image.Item2.Width} x {image.Item2.Height}")
        Next
        ' Later typed lookups use this culture instead of the current UI culture until it is set
        ' back to Nothing below.
        My.Resources.Culture = New CultureInfo("de-DE")
        Dim button = My.Resources.button
        Console.WriteLine($"button under de-DE: {button.Width} x {button.Height}")
        My.Resources.Culture = Nothing
    End Sub
End Module
