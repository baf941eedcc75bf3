Module rejestr

    ''' <summary>
    ''' The program's start: shows the main window's default instance; closing it ends the program.
    ''' </summary>
    Sub Main()
        Application.Run(ster)
    End Sub

    ''' <summary>
    ''' The program's version, led by a space so that it can follow the product name.
    ''' </summary>
    Public Function wersja() As String
        Return " " & My.Application.Info.Version.ToString()
    End Function

End Module
