' Stand-in for Microsoft SQL Server: SqlServerStandIn's entry point. Listens on 127.0.0.1 (port from
' SQLSTANDIN_PORT, 1433 by default) and runs what SqlClient sends on PostgreSQL (SQLSTANDIN_PG), after creating
' CashManagerDB from the program's schema script (first argument) when it is missing.

Module Program
    Function Main(args As String()) As Integer
        Dim port = If(Environment.GetEnvironmentVariable("SQLSTANDIN_PORT"), "1433")
        Dim pg = If(Environment.GetEnvironmentVariable("SQLSTANDIN_PG"), "Host=127.0.0.1;Port=5433;Username=postgres;Database=postgres")
        Dim schema = If(args.Length > 0, args(0), Path.Combine(AppContext.BaseDirectory, "CashManagerDB.sql"))
        Engine.Configure(pg)
        Engine.EnsureDatabase(schema)
        Call New TdsServer(Integer.Parse(port)).Run()
        Return 0
    End Function
End Module
