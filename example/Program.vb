''' <summary>
''' Sets the resource culture from the first argument if one is given, prints four fixed strings,
''' then looks up each remaining argument as a resource key.
''' </summary>
Module Program

    ' Usage: Example [culture [key ...]]
    Sub Main(args As String())
        If args.Length > 0 Then
            LangResources.Culture = Globalization.CultureInfo.GetCultureInfo(args(0))
        End If
        Console.WriteLine("AreYouSure: " & LangResources.AreYouSure)
        Console.WriteLine("Yes: " & LangResources.Yes)
        Console.WriteLine("No: " & LangResources.No)
        Console.WriteLine("Cancel: " & LangResources.Cancel)
        For Each key In args.Skip(1)
            Dim text = LangResources.ResourceManager.GetString(key, LangResources.Culture)
            ' ResourceManager.GetString yields Nothing for a key with no resource, so that case
            ' prints a notice instead of the text.
            If text Is Nothing Then
                Console.WriteLine(key & ": no such string")
            Else
                Console.WriteLine(key & ": " & text)
            End If
        Next
    End Sub

End Module
