''' <summary>
''' Prints each invariant-culture resource's name and pixel size, casting every entry to Bitmap, so
''' each must be one.
''' </summary>
Module Program
    Sub Main()
        For Each entry As DictionaryEntry In My.Resources.ResourceManager.GetResourceSet(CultureInfo.InvariantCulture, True, True)
            Dim image As Bitmap = CType(entry.Value, Bitmap)
            Console.WriteLine("{0}: {1}x{2}", entry.Key, image.Width, image.Height)
        Next
    End Sub
End Module
