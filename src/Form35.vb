Imports System.ComponentModel

Public Class Form35
    Dim SecAnaRenk As System.Drawing.Color
    Dim SecAltRenk As System.Drawing.Color
    Public Sub New()
        SecAnaRenk = Color.FromArgb(28, 113, 170)
        SecAltRenk = Color.FromArgb(140, 198, 236)
        InitializeComponent()
    End Sub
    Public Function Eklenmismi(ByVal Malzeme_Kodu As String) As Boolean
        Dim i As Integer
        Dim q As Integer
        q = form34.DataGridView1.Rows.Count
        If q = 0 Then
            Return False
            'yok
        End If
        Dim Bulundu As Boolean = False
        For i = 0 To q - 1
            If Trim(form34.DataGridView1.Rows(i).Cells(0).Value) = Trim(Malzeme_Kodu) Then
                Bulundu = True
            End If
        Next

        Return Bulundu
    End Function
    Private Sub Form35_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MalzemelerTableAdapter.Fill(Me.Vt01DataSet.malzemeler)
        ' Column 2 is grup_adi, so materials are listed by group name.
        MalzemelerDataGridView.Sort(MalzemelerDataGridView.Columns(2), ListSortDirection.Ascending)

        If MalzemelerDataGridView.Rows.Count > 0 Then
            For j As Integer = 0 To MalzemelerDataGridView.Rows.Count - 1
                ' Every tick starts as False, so the True tests compare against a Boolean.
                MalzemelerDataGridView.Rows(j).Cells(0).Value = False
            Next
        End If

    End Sub

    Private Sub MalzemelerDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles MalzemelerDataGridView.CellContentClick
        ' The tick column is read-only, so ticking happens here. A click on the content of any
        ' cell toggles the current row. Cells 0, 2 and 3 are the visible columns that get
        ' highlighted.
        If e.RowIndex < 0 OrElse MalzemelerDataGridView.CurrentRow Is Nothing Then Exit Sub
        If MalzemelerDataGridView.CurrentRow.Cells(0).Value = True Then

            MalzemelerDataGridView.CurrentRow.Cells(0).Value = False
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            MalzemelerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
        Else
            MalzemelerDataGridView.CurrentRow.Cells(0).Value = True
            MalzemelerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            MalzemelerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            MalzemelerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
        End If

    End Sub

    Private Sub MalzemelerDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles MalzemelerDataGridView.SelectionChanged
        ' Clearing the selection keeps the selection colour from covering the tick highlight.
        MalzemelerDataGridView.ClearSelection()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If MalzemelerDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To MalzemelerDataGridView.Rows.Count - 1
                If MalzemelerDataGridView.Rows(i).Cells(0).Value = True Then

                    ' Cells 1, 3 and 4 hold code, name and unit. The code is trimmed and matched
                    ' against column 0 of Form34's grid.
                    If Eklenmismi(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value)) = False Then
                        '-------------------------
                        Form34.F = True
                        ' Form34.F is True only while these rows are added.
                        If Form34.Ondalik_Ayraci = "." Then

                            Form34.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(4).Value), "0.000")

                        End If
                        ' With a separator other than "." or ",", neither branch runs and the
                        ' ticked material is not added.
                        If Form34.Ondalik_Ayraci = "," Then

                            Form34.DataGridView1.Rows.Add(Trim(MalzemelerDataGridView.Rows(i).Cells(1).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(3).Value), Trim(MalzemelerDataGridView.Rows(i).Cells(4).Value), "0,000")

                        End If
                        Form34.F = False
                        '-------------------------
                    End If
                End If
            Next
        End If

        Me.Close()
        Me.Dispose()
    End Sub
End Class
