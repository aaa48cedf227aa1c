Module Module1

    Sub Main()
        Dim loAccount As New FMStocks_Bus_NET.Account
        Dim loDs As DataSet = loAccount.GetAccounts()

        ' GetXml serializes every table in the DataSet; Write adds no trailing newline.
        Console.Write(loDs.GetXml)
    End Sub

End Module
