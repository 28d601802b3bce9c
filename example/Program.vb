''' <summary>
''' Reads an UpdateInfo XML reply from standard input and prints its three fields.
''' </summary>
Module Program
    Sub Main()
        Dim info As UpdateInfo = New XmlSerializer(GetType(UpdateInfo), "http://tempuri.org/").Deserialize(Console.In)
        Console.WriteLine(info.Url)
        Console.WriteLine(info.IsAvailable)
        Console.WriteLine(info.newVersion)
    End Sub
End Module
