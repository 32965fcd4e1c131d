' Lists the contents of the folder whose path is typed in Main's TextBox1, putting its immediate
' subdirectories into DataGridView1 and its files into DGVFile. Scan_Load fills both grids when
' the form opens. Button1_Click_1 clears them and runs the same listing again, so the path is
' reread on every click.
Imports System.Security.AccessControl
Imports System.IO
Public Class Scan
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Scan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim diStart As DirectoryInfo

        diStart = New DirectoryInfo(Main.TextBox1.Text)
        ' GetDirectories returns only the first level, so nested folders are not listed. A path
        ' that does not exist throws here, and nothing in this method catches it.
        Dim nextDir As DirectoryInfo() = diStart.GetDirectories()

        Dim file_dir As New DirectoryInfo(Main.TextBox1.Text)

        Dim files() As FileInfo
        files = file_dir.GetFiles()

        For Each dirinf As DirectoryInfo In nextDir

            ' The cells are the DirectoryInfo object itself, its attributes as text, its creation
            ' time and the root of its drive.
            DataGridView1.Rows.Add(dirinf, dirinf.Attributes.ToString, dirinf.CreationTime, dirinf.Root)

        Next
        For Each filesinf As FileInfo In files

            DGVFile.Rows.Add(filesinf, filesinf.Attributes, filesinf.Extension, filesinf.CreationTime)

        Next


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub SplitContainer1_Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub DGVFile_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVFile.CellContentClick

    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Clearing first makes each click replace the rows instead of appending duplicates.
        DGVFile.Rows.Clear()
        DataGridView1.Rows.Clear()
        Dim diStart As DirectoryInfo

        diStart = New DirectoryInfo(Main.TextBox1.Text)
        Dim nextDir As DirectoryInfo() = diStart.GetDirectories()

        Dim file_dir As New DirectoryInfo(Main.TextBox1.Text)

        Dim files() As FileInfo
        files = file_dir.GetFiles()

        For Each dirinf As DirectoryInfo In nextDir

            DataGridView1.Rows.Add(dirinf, dirinf.Attributes.ToString, dirinf.CreationTime, dirinf.Root)

        Next
        For Each filesinf As FileInfo In files

            ' File attributes are passed as the enum value, unlike the string used for
            ' directories.
            DGVFile.Rows.Add(filesinf, filesinf.Attributes, filesinf.Extension, filesinf.CreationTime)

        Next
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
