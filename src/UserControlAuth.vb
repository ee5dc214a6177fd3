' Imports the SQL Server data namespaces and declares a public class with no members.
Imports System.Data.Sql
Imports System.Data.SqlClient


Public Class UserControlAuth
End Class
