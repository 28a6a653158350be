''' <summary>
''' One test a job, through the default instances of Form1 and Form3 as the program joins them.
''' </summary>
Public Class FormsTests

    Private ReadOnly rows As String()() = {
        New String() {"Smith, John", "He said ""hi"""},
        New String() {"plain", "row"}}

    'a CSV with a quoted comma and a doubled quote, opened by Form1
    Private Function opensample() As DataGridView
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "Name,Note" & vbLf & """Smith, John"",""He said """"hi""""""" & vbLf & "plain,row" & vbLf)
        Forms.Form1.readfile(path)
        Return Forms.Form3.DataGridView1
    End Function

    Private Sub assertshown(grid As DataGridView)
        Assert.Equal({"Name", "Note"}, From column As DataGridViewColumn In grid.Columns Select column.HeaderText)
        Assert.Equal(rows, From row As DataGridViewRow In grid.Rows Select New String() {row.Cells(0).Value, row.Cells(1).Value})
    End Sub

    <Fact>
    Public Sub OpeningShowsHeaderAndRowsInForm3()
        Dim grid As DataGridView = opensample()
        Assert.True(Forms.Form3.Visible)
        assertshown(grid)
    End Sub

    <Fact>
    Public Sub CopyToClipboardHoldsHeaderAndRowsAndClearsSelection()
        Dim grid As DataGridView = opensample()
        Forms.Form3.CopyToClipboardToolStripMenuItem.PerformClick()
        Dim text As String = Clipboard.GetText()
        Assert.Contains("Name" & vbTab & "Note", text)
        For Each row As String() In rows
            Assert.Contains(String.Join(vbTab, row), text)
        Next
        Assert.Equal(0, grid.SelectedCells.Count)
        'a file with only the header gives no cells to copy: the clipboard is left empty
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "Name,Note" & vbLf)
        Forms.Form1.readfile(path)
        Forms.Form3.CopyToClipboardToolStripMenuItem.PerformClick()
        Assert.Equal("", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub SaveToFileReadsBackToTheSameTable()
        opensample()
        Dim path As String = IO.Path.GetTempFileName()
        Forms.Form1.writeback(path)
        Forms.Form1.readfile(path)
        assertshown(Forms.Form3.DataGridView1)
    End Sub

    <Fact>
    Public Sub ClosingForm3ClosesForm1()
        Dim startup As Form = Forms.Form1
        Forms.Form3.Show()
        Forms.Form3.Close()
        Assert.True(startup.IsDisposed)
    End Sub

End Class
