''' <summary>
''' Uses the first argument as the resource culture, which must be present, then prints each later
''' argument's resource value, or "not found" when lookup returns Nothing.
''' </summary>
Module Program
    Sub Main(args As String())
        Global.My.Resources.Culture = New Globalization.CultureInfo(args(0))
        For Each name In args.Skip(1)
            Dim value = Global.My.Resources.ResourceManager.GetObject(name, Global.My.Resources.Culture)
            Console.WriteLine(name & ": " & If(value Is Nothing, "not found", value.ToString()))
        Next
    End Sub
End Module
