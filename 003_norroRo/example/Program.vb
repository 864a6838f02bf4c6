' Calls the country module as a caller would, with no serial set, and prints what comes back.
Imports norroRo.Class

Module Program
    Sub Main()
        Try
            Console.WriteLine(CountryName("FR", "EN"))
        Catch ex As Exception
            Console.WriteLine("CountryName: " & ex.Message)
        End Try
        Try
            Console.WriteLine(CountryList("EN").Count)
        Catch ex As Exception
            Console.WriteLine("CountryList: " & ex.Message)
        End Try
    End Sub
End Module
