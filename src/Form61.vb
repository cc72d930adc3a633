' Opens a fixed web address when Label2 is clicked, and any exception from starting it is caught
' and ignored.
Imports System.Data.SqlClient
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File
Public Class Form61

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim hyperlink As String = "https://www.vendor-site.example/"
        Try
            Process.Start(hyperlink)
        Catch ex As Exception
        End Try
    End Sub
End Class
