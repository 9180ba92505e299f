Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Public NotInheritable Class SystemHelper

#Region "Public Constructors"
    Sub New()
        ' DO NOTHING
        ' DO NOT INITIALIZE ANY ARRAYLISTS
    End Sub
#End Region

#Region "Public Instance Methods"

    Public Function ComputeFileHash(ByVal file As String) As String

        ' Errors never propagate from here; execution continues at the next statement, so callers
        ' see no exception.
        On Error Resume Next

        Dim x As Byte
        Dim f As System.IO.FileStream
        Dim p As System.Text.StringBuilder
        Dim m As System.Security.Cryptography.MD5CryptoServiceProvider
        Dim h() As Byte

        '  //GRAB MD5 HASH OF FILE
        m = New System.Security.Cryptography.MD5CryptoServiceProvider
        ' FileShare.Read lets other readers keep the file open during hashing; 8192 is the read
        ' buffer size in bytes.
        f = New System.IO.FileStream(file, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read, 8192)
        m.ComputeHash(f)
        f.Close()
        f = Nothing

        '//CONVERT IT TO A READABLE HEXIDECIMAL
        h = m.Hash()
        p = New System.Text.StringBuilder
        ' DoEvents lets the UI process messages between bytes.
        For Each x In h
            Windows.Forms.Application.DoEvents()
            p.Append(String.Format(StringResolver.DecodeString(289755062), x))
        Next


        ' Lower case keeps the hash text in one form for signature comparison.
        Return LCase(p.ToString)

    End Function

    Public Function QueryFirstValue(ByVal hash As String) As String
        Using connection As OleDb.OleDbConnection = New OleDb.OleDbConnection( _
        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=database.mdb;Persist Security Info=True")
        connection.Open()
        Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM newmember WHERE username=?", connection)
        ' The hash is lower-cased before matching.
        command.Parameters.AddWithValue("@username", If(LCase(hash), String.Empty))
        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(command)
        Dim ds As DataSet = New DataSet
        da.Fill(ds)
        da.Dispose()
        Dim dt As DataTable = ds.Tables(0)
        connection.Close()

        If dt.Rows.Count > 0 Then
            ' Only the first matching row's ID is returned; no match gives an empty string.
            Return CStr(dt.Rows(0)("ID"))
        Else
            Return String.Empty
        End If
        End Using

    End Function


    Public Sub KillProcessesByPath(ByVal processName As String, ByVal mainModuleName As String)
        ' Names match without the extension; the path compare ignores case by upper-casing both
        ' sides.
        ' A process whose main module can't be read, or that can't be stopped, is skipped.
        For Each p As Process In Process.GetProcessesByName(processName)
            Try
                If p.MainModule.FileName.ToUpper = mainModuleName.ToUpper Then
                    p.Kill()
                End If
            Catch ex As System.ComponentModel.Win32Exception
            End Try
        Next
    End Sub

#End Region

End Class
