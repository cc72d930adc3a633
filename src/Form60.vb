' Declares Form60 with no members or handlers in this body.
Imports System.Data.SqlClient
Imports System.IO.Directory
Imports System.IO.Path
Imports System.IO.File
Public Class Form60

End Class
