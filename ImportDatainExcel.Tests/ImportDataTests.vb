Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Windows.Forms
Imports ImportDatainExcel
Imports Xunit

''' <summary>
''' Tests Form1 from outside through reflection, so private fields, properties and methods are
''' reached by name. A rename in Form1 therefore breaks these tests when they run, not when they
''' compile.
''' </summary>
Public Class ImportDataTests
    ''' <summary>
    ''' These flags let Member, Import and the startup test find public and non-public instance
    ''' members alike.
    ''' </summary>
    Private Const Members = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    <Fact>
    Public Sub StartOpensTheImportDataWindowOnTheLearnersTable()
        ' As Sub Main does: My.MyProject.Application makes the program's My.MyApplication.
        Dim project = GetType(Form1).Assembly.GetType("ImportDatainExcel.My.MyProject")
        ' Application is a non-public shared property, hence the Static Or NonPublic flags and the
        ' Nothing target.
        Dim application = project.GetProperty("Application", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' OnCreateMainForm is what fills MainForm, so reading MainForm before this call would not
        ' give the Form1 checked next.
        application.GetType().GetMethod("OnCreateMainForm", Members).Invoke(application, Nothing)
        Dim form = Assert.IsType(Of Form1)(Member(application, "MainForm"))

        Assert.Equal("Import Data", form.Text)
        ' The headers are compared in order, so reordering the ListView's columns fails the test.
        Dim headers = From column In CType(Member(form, "ListView1"), ListView).Columns.Cast(Of ColumnHeader)() Select column.Text
        Assert.Equal({"Grade Level", "Section", "LRN", "Name", "Gender", "Birthdate", "Barangay Residence",
                      "Municipality/ City Residence", "Guardian", "Relationship to Guardian", "CCT"}, headers)
        Dim source = CType(Member(form, "Learners_Identification_SystemBindingSource"), BindingSource)
        Dim learners = CType(source.DataSource, LISDataSet).Learners_Identification_System
        ' Checks that the binding source's list is a view over the very Learners table held in the
        ' data set.
        Assert.Same(learners, CType(source.List, DataView).Table)
    End Sub

    <Fact>
    Public Sub ImportListsEachRowFromTheStartCellInOrder()
        ' The second row's grade is the number 7.0 rather than text, so a numeric start cell must
        ' also be listed.
        Dim rows = Import(Workbook("Grade 7", "Grade 7",
            {"Grade 7", "Rizal", 123456789012.0, "Dela Cruz, Juan", "M", "2012-06-01", "Poblacion", "Tagum City", "Maria Dela Cruz", "Mother", "Yes"},
            {7.0, "Rizal", 123456789013.0, "Santos, Ana", "F", "2012-09-15", "Magugpo", "Tagum City", "Jose Santos", "Father", "No"},
            {"Grade 7", "Bonifacio", 123456789014.0, "Reyes, Lito", "M", "2011-12-30", "Apokon", "Tagum City", "Rosa Reyes", "Grandmother", "Yes"}))

        ' Numbers come back as their plain text: 123456789012.0 reads as "123456789012" and 7.0 as
        ' "7", with no decimal point.
        Assert.Equal({
            ({"Grade 7", "Rizal", "123456789012", "Dela Cruz, Juan", "M", "2012-06-01", "Poblacion", "Tagum City", "Maria Dela Cruz", "Mother", "Yes"}),
            ({"7", "Rizal", "123456789013", "Santos, Ana", "F", "2012-09-15", "Magugpo", "Tagum City", "Jose Santos", "Father", "No"}),
            ({"Grade 7", "Bonifacio", "123456789014", "Reyes, Lito", "M", "2011-12-30", "Apokon", "Tagum City", "Rosa Reyes", "Grandmother", "Yes"})}, rows)
    End Sub

    <Fact>
    Public Sub ImportStopsAtTheFirstRowWithAnEmptyStartCell()
        ' The third row's start cell is Nothing, so neither it nor the full fourth row after it
        ' may be listed.
        Dim rows = Import(Workbook("Grade 8", "Grade 8",
            {"Grade 8", "Luna", 1.0},
            {"Grade 8", "Luna", 2.0},
            {Nothing, "Luna", 3.0},
            {"Grade 8", "Luna", 4.0}))

        ' Field 2 holds each row's third cell, so 1.0 and 2.0 show as "1" and "2".
        Assert.Equal({"1", "2"}, From row In rows Select row(2))
    End Sub

    <Fact>
    Public Sub ImportReadsAStartCellHoldingZero()
        ' A start cell holding 0 must count as filled rather than empty, so both rows are read.
        Dim rows = Import(Workbook("Grade 9", "Grade 9", {0.0, "Mabini", 5.0}, {9.0, "Mabini", 6.0}))

        Assert.Equal({"0", "9"}, From row In rows Select row(0))
    End Sub

    <Fact>
    Public Sub ImportThrowsWhereNoSheetIsNamedLikeTheFile()
        ' The file is named Grade 10 but its only sheet is Sheet1, so a lookup by the file's name
        ' finds nothing.
        Dim file = Workbook("Grade 10", "Sheet1", {"Grade 10", "Jacinto", 7.0})

        ' Import rethrows the inner exception, so the ArgumentException from inside GetInfo
        ' surfaces here rather than a TargetInvocationException.
        Assert.Throws(Of ArgumentException)(Sub() Import(file))
    End Sub

    <Fact>
    Public Sub Button1ListsOnlyThePickedWorkbookAndACancelKeepsIt()
        Dim rizal = Workbook("Rizal", "Rizal",
            {"Grade 7", "Rizal", 123456789012.0, "Dela Cruz, Juan", "M", "2012-06-01", Nothing, "Tagum City", "Maria Dela Cruz", "Mother", "Yes"})
        Dim luna = Workbook("Luna", "Luna",
            {"Grade 8", "Luna", 223456789012.0, "Reyes, Lito", "M", "2011-12-30", "Apokon", "Tagum City", "Rosa Reyes", "Grandmother", "Yes"})
        ' Expected both after the second workbook is picked and after the cancelled dialog that
        ' follows.
        Dim lunaRows = {({"Grade 8", "Luna", "223456789012", "Reyes, Lito", "M", "2011-12-30", "Apokon", "Tagum City", "Rosa Reyes", "Grandmother", "Yes"})}

        Using form As New Form1
            form.Show()
            ' An empty cell keeps its column: the cells after it stay under their own headers.
            Assert.False(ClickButton1(form, rizal))
            ' The Rizal row's seventh cell was Nothing and shows as "", while "Tagum City" stays
            ' in the eighth column.
            Assert.Equal({({"Grade 7", "Rizal", "123456789012", "Dela Cruz, Juan", "M", "2012-06-01", "", "Tagum City", "Maria Dela Cruz", "Mother", "Yes"})}, Grid(form))
            ' A second workbook's rows take the place of the first's.
            Assert.False(ClickButton1(form, luna))
            Assert.Equal(lunaRows, Grid(form))
            ' A cancelled dialog reads no workbook: it shows the message and the grid stays.
            Assert.True(ClickButton1(form, Nothing))
            Assert.Equal(lunaRows, Grid(form))
        End Using
    End Sub

    ' Clicks Button1 and answers what it opens: the file dialog picks file, or is cancelled where
    ' file is Nothing, and a message box is closed. Gives whether a message box was shown.
    Private Shared Function ClickButton1(ByVal form As Form1, ByVal file As String) As Boolean
        Dim shown = False
        ' A Windows Forms timer ticks on the form's thread while a modal dialog's message loop
        ' runs. Every 100 ms it answers whatever dialog is open.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Any visible form other than the one under test counts as a dialog. ToArray
                    ' copies the list, because closing a form changes Application.OpenForms during
                    ' the loop.
                    For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(open) open IsNot form AndAlso open.Visible).ToArray()
                        ' An editable combo box, the file name box, is what tells a file dialog
                        ' apart from a message box.
                        Dim name = dialog.Controls.OfType(Of ComboBox)().FirstOrDefault(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown)
                        ' With no such box the dialog is taken as a message box, which is recorded
                        ' and closed.
                        If name Is Nothing Then
                            shown = True
                            dialog.Close()
                        ElseIf file Is Nothing Then
                            ' Setting DialogResult on a modal form closes it with that result, so
                            ' the file dialog ends as cancelled.
                            dialog.DialogResult = DialogResult.Cancel
                        Else
                            name.Text = file
                            ' First throws if no button carries the text Open.
                            dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open").PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
            ' PerformClick returns only after Button1's handler ends, so every dialog it opened
            ' has been answered by then.
            CType(Member(form, "Button1"), Button).PerformClick()
        End Using
        Return shown
    End Function

    Private Shared Function Grid(ByVal form As Form1) As String()()
        ' SubItems includes the item's own first column, so each array holds the whole row from
        ' the first column on.
        Return (From item In CType(Member(form, "ListView1"), ListView).Items.Cast(Of ListViewItem)()
                Select (From field In item.SubItems.Cast(Of ListViewItem.ListViewSubItem)() Select field.Text).ToArray()).ToArray()
    End Function

    ' Sets the text boxes as Button1_Click does for the file picked, keeps the start cell's default,
    ' calls GetInfo and gives each row of excelrowlist as its eleven fields, in their order.
    Private Shared Function Import(ByVal file As String) As String()()
        ' The form is never shown, so GetInfo runs without the dialogs Button1 would open.
        Using form As New Form1
            CType(Member(form, "TextBox1"), TextBox).Text = file
            ' The sheet name is the file name without its extension, e.g. "Grade 7" for Grade
            ' 7.xlsx.
            CType(Member(form, "TextBox2"), TextBox).Text = Path.GetFileNameWithoutExtension(file)
            Try
                GetType(Form1).GetMethod("GetInfo", Members).Invoke(form, Nothing)
            Catch ex As TargetInvocationException
                ' Rethrows the inner exception with its own stack trace, so callers see GetInfo's
                ' exception type.
                ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
            End Try
            ' Each row's public fields are read in the order GetFields returns them and turned
            ' into text with CStr.
            Return (From row In CType(Member(form, "excelrowlist"), IEnumerable).Cast(Of Object)()
                    Select (From field In row.GetType().GetFields() Select CStr(field.GetValue(row))).ToArray()).ToArray()
        End Using
    End Function

    Private Shared Function Member(ByVal owner As Object, ByVal name As String) As Object
        ' A field is tried first, then a property. A member declared WithEvents in VB is a
        ' property, so both lookups are needed.
        Dim field = owner.GetType().GetField(name, Members)
        If field IsNot Nothing Then Return field.GetValue(owner)
        Return owner.GetType().GetProperty(name, Members).GetValue(owner)
    End Function

    ' Writes name.xlsx with one sheet: a title in A1 and the rows from A10 down, numbers as numbers,
    ' text as text, and Nothing as an empty cell.
    Private Shared Function Workbook(ByVal name As String, ByVal sheet As String, ByVal ParamArray rows As Object()()) As String
        ' Each workbook goes into a new folder named by a fresh GUID, so files of the same name
        ' from different tests never collide.
        Dim workbookPath = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName, name & ".xlsx")
        ' Row 1 holds the title and the data starts at row 10, so rows 2 to 9 stay empty.
        Dim data = "<row r=""1""><c r=""A1"" t=""inlineStr""><is><t>Learners Identification System</t></is></c></row>"
        For index = 0 To rows.Length - 1
            data &= "<row r=""" & (10 + index) & """>"
            For column = 0 To rows(index).Length - 1
                ' Column letters are counted up from "A": column 2 gives "C", so an eleven-cell
                ' row spans A to K. rows(0) lands in row 10.
                Dim cell = rows(index)(column), reference = Chr(Asc("A") + column) & (10 + index)
                ' Text is written inline as it stands, so it must hold no XML markup characters.
                ' Nothing writes no cell at all, which leaves a gap in the row.
                If TypeOf cell Is String Then
                    data &= "<c r=""" & reference & """ t=""inlineStr""><is><t>" & cell & "</t></is></c>"
                ElseIf cell IsNot Nothing Then
                    ' CDbl with the invariant culture writes 123456789012.0 as 123456789012 and
                    ' any fraction with a dot, whatever the machine's culture.
                    data &= "<c r=""" & reference & """><v>" & CDbl(cell).ToString(Globalization.CultureInfo.InvariantCulture) & "</v></c>"
                End If
            Next
            data &= "</row>"
        Next
        Const Main = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Const Relationships = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        ' The package holds the parts a reader needs: content types, the root relationship, the
        ' workbook, its relationships and one sheet.
        Using zip As New ZipArchive(File.Create(workbookPath), ZipArchiveMode.Create)
            ' The sheet name in workbook.xml comes from the sheet argument, which may differ from
            ' the file name.
            For Each part In New Dictionary(Of String, String) From {
                {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/></Types>"},
                {"_rels/.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Relationships & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
                {"xl/workbook.xml", "<workbook xmlns=""" & Main & """ xmlns:r=""" & Relationships & """><sheets><sheet name=""" & sheet & """ sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
                {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Relationships & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
                {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & Main & """><sheetData>" & data & "</sheetData></worksheet>"}}
                ' Each writer is disposed before the next entry is created, since ZipArchive in
                ' Create mode allows only one entry open at a time.
                Using writer As New StreamWriter(zip.CreateEntry(part.Key).Open())
                    writer.Write(part.Value)
                End Using
            Next
        End Using
        Return workbookPath
    End Function
End Class
