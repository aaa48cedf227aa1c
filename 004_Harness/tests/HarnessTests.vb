' Checks that running the Harness program's entry point prints the Accounts table as XML that a
' DataSet can read back. The test inserts two rows with unique names and captures the console
' while it calls the entry point by reflection. It then deletes its rows and parses the captured
' text.
Imports Xunit

Public Class HarnessTests
    <Fact>
    Public Sub MainWritesEveryAccountAsXml()
        ' The GUID suffix keeps the names unique, so the test finds and deletes only its own rows
        ' even when Accounts already holds others.
        Dim lsNames() As String = {"Test " & Guid.NewGuid().ToString(), "Test " & Guid.NewGuid().ToString()}
        Using loConn As New Npgsql.NpgsqlConnection(System.Configuration.ConfigurationManager.ConnectionStrings("FMStocks").ConnectionString)
            loConn.Open()
            For Each lsName As String In lsNames
                Using loCmd As New Npgsql.NpgsqlCommand("INSERT INTO Accounts (FullName, Email) VALUES (@name, @email)", loConn)
                    loCmd.Parameters.AddWithValue("name", lsName)
                    loCmd.Parameters.AddWithValue("email", "test@example.com")
                    loCmd.ExecuteNonQuery()
                End Using
            Next
            Dim loOut As New IO.StringWriter
            Dim loStdOut As IO.TextWriter = Console.Out
            Console.SetOut(loOut)
            Try
                ' Passing Nothing as the argument array fits only an entry point that takes no
                ' parameters.
                System.Reflection.Assembly.Load("Harness").EntryPoint.Invoke(Nothing, Nothing)
            Finally
                Console.SetOut(loStdOut)
                Using loCmd As New Npgsql.NpgsqlCommand("DELETE FROM Accounts WHERE FullName = ANY(@names)", loConn)
                    loCmd.Parameters.AddWithValue("names", lsNames)
                    loCmd.ExecuteNonQuery()
                End Using
            End Try
            Dim loDs As New DataSet
            loDs.ReadXml(New IO.StringReader(loOut.ToString()))
            Dim lsRead = loDs.Tables("Accounts").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("fullname")))
            ' Contains rather than a count check, since the output also lists any accounts already
            ' in the table.
            Assert.Contains(lsNames(0), lsRead)
            Assert.Contains(lsNames(1), lsRead)
        End Using
    End Sub
End Class
