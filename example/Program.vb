' Plays the library's caller: prints the size of each image asked for (all when none is), then checks Settings.
Module Program
    Sub Main(args As String())
        Dim images = GetType(Resources2).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToArray()
        For Each name In If(args.Length = 0, images.Select(Function(p) p.Name).ToArray(), args)
            For Each image In images.Where(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
                Dim bitmap As Bitmap = image.GetValue(Nothing)
                Console.WriteLine($"{image.Name}: {bitmap.Width}x{bitmap.Height}")
            Next
        Next
        Console.WriteLine($"Settings is My.MySettings.Default: {Settings Is Productos.Support.My.MySettings.Default}")
    End Sub
End Module
