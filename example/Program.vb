' Prints each image that ProFileImage hands out, by property name, with its size.
Module Program

    Sub Main()
        For Each prop As Reflection.PropertyInfo In GetType(ProFileImage).GetProperties()
            Dim img As Image = CType(prop.GetValue(Nothing), Image)
            Console.WriteLine("{0}: {1} x {2}", prop.Name, img.Width, img.Height)
        Next
    End Sub

End Module
