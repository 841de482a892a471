''' <summary>
''' Prints the bytes of one sample Color and one sample UV as hyphen-separated hex.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("Color: " & BitConverter.ToString(New Color(128, 255, 64, 0).GetBytes()))
        Console.WriteLine("UV: " & BitConverter.ToString(New UV(&H1234, -2).GetBytes()))
    End Sub
End Module
