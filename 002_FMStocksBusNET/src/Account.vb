''' <summary>
''' A COM+ serviced component that reads the accounts; the connection string named FMStocks
''' comes from the configuration file of the program that uses it.
''' </summary>
Public Class Account
    Inherits System.EnterpriseServices.ServicedComponent

    Private Const ID As String = "FMStocks_Bus.Account"
    Private Const ERROR_NO_DOCUMENT As Integer = -2147217900

    ''' <summary>
    ''' Returns every row of the Accounts table in a DataSet table named Accounts.
    ''' </summary>
    Public Function GetAccounts() As DataSet
        Dim loDs As New DataSet
        Using loConn As New Npgsql.NpgsqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("FMStocks").ConnectionString)
            Dim loDa As New Npgsql.NpgsqlDataAdapter("SELECT AccountID, FullName, Email FROM Accounts ORDER BY AccountID", loConn)
            loDa.Fill(loDs, "Accounts")
        End Using
        Return loDs
    End Function

End Class
