' Stand-in for the SQL Server setup program that the install wizard downloads, which can't be had
' here. It takes the wizard's arguments and exits with 0, or with the code that
' SQLSERVER_SETUP_EXITCODE gives, so that a test can make the setup fail.
Module SqlServerSetup
    Function Main(args As String()) As Integer
        Dim code As String = Environment.GetEnvironmentVariable("SQLSERVER_SETUP_EXITCODE")
        If String.IsNullOrEmpty(code) Then Return 0
        Return CInt(code)
    End Function
End Module
