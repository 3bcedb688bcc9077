' Holds the shared SqlConnection from DatabaseConnection.GetInstance for product statistics.
Imports System.Data.SqlClient

Public Class ProductStatisticsRepository
    Private conn As SqlConnection = DatabaseConnection.GetInstance()

End Class
