''' <summary>
''' Shows the students from the ogrenciler table in a grid where column 0 holds a mark, and deletes
''' every marked student after the user confirms. Marks are toggled one row at a time or set and
''' cleared for all rows at once. Each mark change also colors cells 0, 2 and 3 with the two color
''' fields, because grid selection is always cleared and would not show which rows are marked. The
''' delete handler sends the hidden column 1 value of each marked row to Ogrenci_Sil. It then
''' refills and re-sorts the grid the same way the load handler does.
''' </summary>
Public Class Form9

    ''' <summary>
    ''' The main color paints the mark cell of a marked row, and the lighter color below paints its
    ''' cells 2 and 3.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OgrencilerTableAdapter.Fill(Me.VeritabaniDataSet.ogrenciler)
        ' Column 1 is only hidden, so the delete handler can still read it as the key.
        OgrencilerDataGridView1.Columns(1).Visible = False 'ID gizle
        OgrencilerDataGridView1.Sort(OgrencilerDataGridView1.Columns(3), System.ComponentModel.ListSortDirection.Ascending) 'Kolona Göre Sırala
        ExcelBekle.Visible = False
    End Sub

    Private Sub OgrencilerDataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView1.CellContentClick
        ' Acts on CurrentRow, not on e.RowIndex, and flips both the mark and the three cell colors
        ' together.
        If OgrencilerDataGridView1.CurrentRow.Cells(0).Value = True Then
            OgrencilerDataGridView1.CurrentRow.Cells(0).Value = False
            OgrencilerDataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView1.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView1.CurrentRow.Cells(3).Style.BackColor = Color.Empty
        Else
            OgrencilerDataGridView1.CurrentRow.Cells(0).Value = True
            OgrencilerDataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgrencilerDataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgrencilerDataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
        End If
        ' Deselecting keeps the selection highlight from covering the mark colors just applied.
        OgrencilerDataGridView1.CurrentCell.Selected = False
    End Sub

    Private Sub OgrencilerDataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OgrencilerDataGridView1.SelectionChanged
        ' Any selection is removed as soon as it appears, so the colors are the only row
        ' highlight.
        OgrencilerDataGridView1.ClearSelection()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Skips the loop when the grid has no rows.
        If Not OgrencilerDataGridView1.Rows.Count <= 0 Then
            For i = 0 To OgrencilerDataGridView1.Rows.Count - 1
                OgrencilerDataGridView1.Rows(i).Cells(0).Value = True
                OgrencilerDataGridView1.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                OgrencilerDataGridView1.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                OgrencilerDataGridView1.Rows(i).Cells(3).Style.BackColor = SecAltRenk
            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not OgrencilerDataGridView1.Rows.Count <= 0 Then
            For i = 0 To OgrencilerDataGridView1.Rows.Count - 1
                OgrencilerDataGridView1.Rows(i).Cells(0).Value = False
                OgrencilerDataGridView1.Rows(i).Cells(0).Style.BackColor = Color.Empty
                OgrencilerDataGridView1.Rows(i).Cells(2).Style.BackColor = Color.Empty
                OgrencilerDataGridView1.Rows(i).Cells(3).Style.BackColor = Color.Empty
            Next
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' An empty grid returns before the confirmation box is shown.
        If OgrencilerDataGridView1.Rows.Count = 0 Then Exit Sub
        Dim SilmeOnay = MsgBox("          Listeden Sectiginiz Ogrencilere Ait Bilgiler Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", vbYesNo, "Silme Onayi")
        If SilmeOnay = vbYes Then
            ExcelBekle.Visible = True
            ' Refresh paints the waiting label now, because the delete loop below runs on the UI
            ' thread.
            ExcelBekle.Refresh()
            Dim i As Integer
            Dim OgrenciNo As String
            Dim Secilen As Integer = 0
            For i = 0 To OgrencilerDataGridView1.Rows.Count - 1
                If OgrencilerDataGridView1.Rows(i).Cells(0).Value = True Then
                    ' The hidden column 1 value is trimmed before it is passed as the key to
                    ' delete.
                    OgrenciNo = Trim(OgrencilerDataGridView1.Rows(i).Cells(1).Value)
                    OgrencilerTableAdapter.Ogrenci_Sil(OgrenciNo)
                    Secilen += 1
                End If
            Next
            ' Reloads the table so deleted rows disappear, then repeats the hide and sort steps
            ' from Form9_Load.
            Me.OgrencilerTableAdapter.Fill(Me.VeritabaniDataSet.ogrenciler)
            OgrencilerDataGridView1.Columns(1).Visible = False 'ID gizle
            OgrencilerDataGridView1.Sort(OgrencilerDataGridView1.Columns(3), System.ComponentModel.ListSortDirection.Ascending) 'Kolona Göre Sırala
            ExcelBekle.Visible = False
            ' Secilen counts the marked rows sent to delete, so three marked rows give the message
            ' "3 Adet Ogrenci Basariyla Silindi".
            If Secilen = 0 Then
                MsgBox("          Listede Silinmek Amaciyla Secilmis Hicbir Ogrenci Bulunamadi.", MsgBoxStyle.OkOnly, "Secim Yok")
            Else
                MsgBox("          " & Secilen & " Adet Ogrenci Basariyla Silindi", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")
            End If
        End If
    End Sub
End Class
