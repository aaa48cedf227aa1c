''' <summary>
''' A COM+ serviced component that holds only two private constants and declares no methods.
''' </summary>
Public Class _Deleted
    Inherits System.EnterpriseServices.ServicedComponent

    Private Const ID As String = "FMStocks_Bus.Account"
    Private Const ERROR_NO_DOCUMENT As Integer = -2147217900

End Class
