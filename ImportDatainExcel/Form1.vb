' Lets the user pick a workbook, reads its rows through Excel automation and shows them in
' ListView1. Button1_Click stores the chosen path in TextBox1 and the file name without extension
' in TextBox2, then calls GetInfo. GetInfo opens the workbook, selects the sheet with that name,
' and walks down from the cell address in TextBox3. It fills excelrowlist, which the handler then
' copies into the list view.
Imports System.IO
Imports Microsoft.Office.Interop


Public Class Form1
    Private Structure ExcelRows
        Dim GradeLevel As String
        Dim Section As String
        Dim LRN As String
        Dim Name As String
        Dim Gender As String
        Dim Birthdate As String
        Dim BarangayResidence As String
        Dim MunicipalityCityResidence As String
        Dim Guardian As String
        Dim RelationshipToGuardian As String
        Dim CCT As String
    End Structure
    ''' <summary>
    ''' GetInfo clears and refills this list on each call, and Button1_Click reads it only after
    ''' GetInfo returns True.
    ''' </summary>
    Dim excelrowlist As New List(Of ExcelRows)

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            OpenFileDialog1.FileName = Nothing
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                TextBox1.Text = OpenFileDialog1.FileName
                TextBox2.Text = Path.GetFileNameWithoutExtension(OpenFileDialog1.FileName)
            Else
                ' GetInfo is still called after a cancelled dialog, now with an empty path.
                TextBox1.Text = Nothing
            End If
            If GetInfo() Then
                ListView1.Items.Clear()
                For Each row In excelrowlist
                    Dim item As ListViewItem
                    item = ListView1.Items.Add(row.GradeLevel)
                    ' Null fields become empty strings, so each row always gets the same ten
                    ' subitems after the GradeLevel column.
                    item.SubItems.AddRange(Array.ConvertAll({row.Section, row.LRN, row.Name, row.Gender, row.Birthdate, row.BarangayResidence, row.MunicipalityCityResidence, row.Guardian, row.RelationshipToGuardian, row.CCT}, Function(text) If(text, "")))
                Next
            End If
        Catch ex As Exception
            ' Any exception from the dialog, from GetInfo or from filling the list ends up here
            ' with this one message.
            MsgBox("No file selected or unavailable.")
        End Try
    End Sub
    Private Function GetInfo() As Boolean
        ' An exception inside the Try propagates after the Finally, so the caller sees either True
        ' or an exception.
        GetInfo = False
        excelrowlist.Clear()
        Dim xlApp As New Excel.ApplicationClass
        Try
            xlApp.Workbooks.Open(TextBox1.Text)
            xlApp.Sheets(TextBox2.Text).activate()
            xlApp.Range(TextBox3.Text).Activate()


            ' ExcelRows is a structure, so each Add stores a copy and reusing rowtemp does not
            ' change earlier entries.
            Dim rowtemp As New ExcelRows
            ' Reading stops at the first row whose start-column cell has neither a value nor text.
            Do While xlApp.ActiveCell.Value > Nothing Or xlApp.ActiveCell.Text > Nothing
                rowtemp.GradeLevel = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.Section = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.LRN = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.Name = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.Gender = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.Birthdate = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.BarangayResidence = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.MunicipalityCityResidence = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.Guardian = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.RelationshipToGuardian = xlApp.ActiveCell.Value
                xlApp.ActiveCell.Offset(0, 1).Activate()
                rowtemp.CCT = xlApp.ActiveCell.Value
                excelrowlist.Add(rowtemp)
                ' After ten moves right, this goes one row down and ten columns left. For example,
                ' a row read from A2 through K2 leaves K2 active, and this moves to A3.
                xlApp.ActiveCell.Offset(1, -10).Activate()
            Loop
        Finally
            ' Runs even when opening or reading fails, so the workbook is closed and Excel is quit
            ' on both paths.
            xlApp.Workbooks.Close()
            xlApp.Quit()
            xlApp = Nothing
        End Try
        GetInfo = True
    End Function
End Class
