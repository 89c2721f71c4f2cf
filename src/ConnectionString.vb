Imports System.Data.SqlClient

Module ConnectionString
    Public cs As String = ReadCS()
    Public con As SqlConnection = Nothing
    Public cmd As SqlCommand = Nothing
    Public rdr As SqlDataReader = Nothing

    Public Function ReadCS() As String
        Return My.Settings.RetailPOSConnectionString
    End Function
End Module
