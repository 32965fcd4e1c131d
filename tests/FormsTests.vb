Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports DradeNor.My
Imports Xunit

' The jobs as the program joins them: Main's default instance holds the folder, its button shows Scan's.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance per test, so each test gets its own random temporary
    ''' folder.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        ' Two subfolders and two files give the grids known contents; README has no extension, so
        ' the extension column gets both an empty and a filled value.
        Directory.CreateDirectory(Path.Combine(folder, "first"))
        Directory.CreateDirectory(Path.Combine(folder, "second"))
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "")
        File.WriteAllText(Path.Combine(folder, "README"), "")
        MyProject.Forms.Main.TextBox1.Text = folder
        MyProject.Forms.Main.Show()
        ' The folder path goes into Main's text box before the click, and the tests read Scan's
        ' grids right after construction.
        MyProject.Forms.Main.Button1.PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing disposes both default instances, so the next test's constructor gets fresh
        ' forms.
        MyProject.Forms.Scan.Close()
        MyProject.Forms.Main.Close()
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function Column(grid As DataGridView, index As Integer) As String()
        ' Ordinal sorting makes the asserts independent of row order; it puts "README" before
        ' "added.md" and "notes.txt" because uppercase letters sort before lowercase.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(index).Value.ToString()).OrderBy(Function(s) s, StringComparer.Ordinal).ToArray()
    End Function

    <Fact>
    Public Sub ScanListsTheFoldersSubfoldersAndFiles()
        Dim scan = MyProject.Forms.Scan
        Assert.Equal({Path.Combine(folder, "first"), Path.Combine(folder, "second")}, Column(scan.DataGridView1, 0))
        Assert.All(Column(scan.DataGridView1, 1), Sub(attributes) Assert.Contains("Directory", attributes))
        ' Column 1 holds attribute text and column 3 the root of the scanned path.
        Assert.All(Column(scan.DataGridView1, 3), Sub(root) Assert.Equal(Path.GetPathRoot(folder), root))
        Assert.Equal({Path.Combine(folder, "README"), Path.Combine(folder, "notes.txt")}, Column(scan.DGVFile, 0))
        Assert.Equal({"", ".txt"}, Column(scan.DGVFile, 2))
    End Sub

    <Fact>
    Public Sub RescanListsTheFolderAfreshWithNoRowTwice()
        ' The folder is changed after the constructor's scan, so only a rescan can show the
        ' change; "second" is empty, so a non-recursive delete works.
        File.WriteAllText(Path.Combine(folder, "added.md"), "")
        Directory.Delete(Path.Combine(folder, "second"))
        MyProject.Forms.Scan.Button1.PerformClick()
        Assert.Equal({Path.Combine(folder, "first")}, Column(MyProject.Forms.Scan.DataGridView1, 0))
        ' Exactly three files means rows from the first scan were replaced, not appended.
        Assert.Equal({Path.Combine(folder, "README"), Path.Combine(folder, "added.md"), Path.Combine(folder, "notes.txt")}, Column(MyProject.Forms.Scan.DGVFile, 0))
    End Sub
End Class
