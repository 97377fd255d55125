''' <summary>
''' Prints each argument's string resource for the resource culture, or "missing" when absent.
''' </summary>
Module Program
    Sub Main(args As String())
        For Each name In args
            Console.WriteLine(If(Global.My.Resources.ResourceManager.GetString(name, Global.My.Resources.Culture), "missing"))
        Next
    End Sub
End Module
