Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Text

Partial Public Class Database

    ''' <summary>
    ''' Opens the data file in the program's folder unless a caller has set sConn already.
    ''' </summary>
    Public Sub New()
        If String.IsNullOrEmpty(sConn) Then
            sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(Application.StartupPath, "spjxc.mdb")
        End If
        mcnnCnn = New OleDbConnection(sConn)
    End Sub

    ''' <summary>
    ''' Runs a SELECT statement and returns its rows as a view.
    ''' </summary>
    Public Function RunSelectSQL(ByVal strSQL As String) As DataView
        Dim Dt As New DataTable
        Dim Da As New OleDbDataAdapter(strSQL, mcnnCnn)
        Da.Fill(Dt)
        Return Dt.DefaultView
    End Function

    ''' <summary>
    ''' The 32 hex digits of the MD5 of the string's UTF-8 bytes.
    ''' </summary>
    Public Function MD5Str(ByVal str As String) As String
        Dim Hash As Byte() = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes(str))
        Return BitConverter.ToString(Hash).Replace("-", "").ToLower
    End Function

End Class
