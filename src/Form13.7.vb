' Builds a material delivery report in a new Excel workbook, using late-bound COM automation to
' copy the rows of DataGridView1 and the first institution name from Form1, then hands the open
' workbook to the user. A second button opens a web video through the shell and ignores any
' failure.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim i As Integer
        ' With an empty grid nothing is built and Excel is never started.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        ' basla is the next worksheet row to write; data rows begin just below the header row 8.
        Dim basla As Integer = 9

        ' Repainting now lets the wait label appear, because the automation below blocks the UI
        ' thread.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim app As Object
        Dim kitap As Object
        Dim sayfa As Object

        app = CreateObject("Excel.Application")
        kitap = app.Workbooks.Add
        sayfa = kitap.Worksheets(1)

        app.Columns("A").columnwidth = 6
        app.Columns("B").columnwidth = 56
        app.Columns("C").columnwidth = 11
        app.Columns("D").columnwidth = 11

        app.Cells(3, 1).horizontalAlignment = 3

        app.Range(app.Cells(3, 1), app.Cells(3, 4)).Merge()
        app.Range("A3:A3").Select()
        app.Selection.Font.Bold = True
        app.Selection.Font.Size = 18

        app.Cells(3, 1).Value = "MALZEME TESLİM TUTANAĞI"
        ' Assumes Form1's institution grid holds at least one row.
        app.Cells(5, 1).Value = "MALZEMENİN VERİLDİĞİ KURUM: " & Trim(Form1.KurumDataGridView.Rows(0).Cells(0).Value)

        app.Cells(8, 1).Value = "S.NO"
        app.Cells(8, 2).Value = "Malzemenin Adı"
        app.Cells(8, 3).Value = "Birimi"
        app.Cells(8, 4).Value = "Miktarı"
        For i = 0 To DataGridView1.Rows.Count - 1

            app.Cells(basla, 1).Value = i + 1
            app.Cells(basla, 2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
            app.Cells(basla, 3).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
            ' Setting text format before the value keeps the quantity exactly as written, for
            ' example "05" stays "05".
            app.Cells(basla, 4).NumberFormat = "@"
            app.Cells(basla, 4).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
            basla += 1

        Next

        ' basla now sits one past the last data row: three rows fill 9–11, leaving basla at 12, so
        ' A8:D11 gets borders.
        app.Range(app.Cells(8, 1), app.Cells(basla - 1, 4)).Select()
        app.Selection.Borders.Color = 0L

        basla = basla + 1
        app.Cells(basla, 2).Value = "TARİH: " & Today.Date

        ' With three rows the date lands on row 13 and the signature labels on row 16.
        basla = basla + 2
        app.Cells(basla + 1, 2).Value = "TESLİM EDEN"
        app.Cells(basla + 1, 3).Value = "TESLİM ALAN"

        ExcelBekle.Visible = False

        ' The workbook is left open and unsaved for the user.
        app.visible = True

        GC.Collect()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim URL As String = "https://www.videosoft.example/wp-content/uploads/2018/ambar/06-Mal_Girisi.mp4"
        Try
            ' Any failure to start a handler is swallowed silently.
            System.Diagnostics.Process.Start(URL)
        Catch ex As Exception
        End Try

    End Sub
End Class
