''' <summary>
''' Prints each tile bitmap's name and pixel size, sets the shared resource culture to de-DE, then
''' prints them again, so the two listings can be compared.
''' </summary>
Module Program
    Sub Main()
        ShowTiles()
        ' Culture is shared state read by every later resource lookup, so the second listing
        ' fetches the bitmaps for de-DE.
        Global.My.Resources.Culture = New Globalization.CultureInfo("de-DE")
        Console.WriteLine("Culture set to " & Global.My.Resources.Culture.Name)
        ShowTiles()
    End Sub

    Private Sub ShowTiles()
        Dim tiles = {("blume_blau", Global.My.Resources.blume_blau), ("blume_gelb", Global.My.Resources.blume_gelb),
                     ("blume_gruen", Global.My.Resources.blume_gruen), ("blume_lila", Global.My.Resources.blume_lila),
                     ("blume_rot", Global.My.Resources.blume_rot), ("leer", Global.My.Resources.leer)}
        For Each tile In tiles
            Console.WriteLine($"{tile.Item1}: {tile.Item2.Width}x{tile.Item2.Height}")
        Next
    End Sub
End Module
