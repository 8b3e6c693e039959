Imports System.IO
Imports Microsoft.Office.Interop


Public Class Form1
    ''' <summary>
    ''' Eleven fields, one per worksheet column from the start cell rightward, in the same order as
    ''' the grid's eleven columns.
    ''' </summary>
    Private Structure ExcelRows
        Dim c1 As String
        Dim c2 As String
        Dim c3 As String
        Dim c4 As String
        Dim c5 As String
        Dim c6 As String
        Dim c7 As String
        Dim c8 As String
        Dim c9 As String
        Dim c10 As String
        Dim c11 As String
    End Structure
    Dim excelrowlist As New List(Of ExcelRows)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            OpenFileDialog1.FileName = Nothing
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TextBox1.Text = OpenFileDialog1.FileName
                TextBox2.Text = Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)
            Else
                TextBox1.Text = Nothing
            End If
            If GetInfo() Then
                ListView1.Items.Clear()
                For Each row In excelrowlist
                    Dim item As ListViewItem
                    item = ListView1.Items.Add(row.c1)
                    item.SubItems.AddRange(Array.ConvertAll({row.c2, row.c3, row.c4, row.c5, row.c6, row.c7, row.c8, row.c9, row.c10, row.c11}, Function(text) If(text, "")))
                Next
            End If
        Catch ex As Exception
            MsgBox("No file selected or unavailable.")
        End Try
    End Sub
    Private Function GetInfo() As Boolean
        GetInfo = False
        excelrowlist.Clear()
        Dim xlApp As New Excel.ApplicationClass
        Try
            xlApp.Workbooks.Open(TextBox1.Text)
            ' The sheet name must equal the workbook's file name without extension, as set into
            ' TextBox2 above.
            xlApp.Sheets(TextBox2.Text).activate()
            xlApp.Range(TextBox3.Text).Activate()


            ' ExcelRows is a structure, so Add stores a copy and reusing rowtemp leaves earlier rows
            ' unchanged.
            Dim rowtemp As New ExcelRows
            ' Reading ends at the first row whose start cell has neither a value nor text.
            Do While xlApp.ActiveCell.Value > Nothing Or xlApp.ActiveCell.Text > Nothing
                rowtemp.c1 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c2 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c3 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c4 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c5 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c6 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c7 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c8 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c9 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c10 = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.c11 = xlApp.ActiveCell.Value
                excelrowlist.Add(rowtemp)
                ' Goes one row down and back ten columns, undoing the ten moves right; change both if
                ' the field count changes.
                xlApp.ActiveCell.Offset(1, -10).Activate()
            Loop
        Finally
            xlApp.Workbooks.Close()
            xlApp.Quit()
            xlApp = Nothing
        End Try
        GetInfo = True
    End Function
End Class
