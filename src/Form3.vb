Public Class Form3


#Region "Events"

    'Close application if user closes main window
    Private Sub Form3_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.Close()
    End Sub

#End Region

#Region "Methods"

    'copy datagridview contents: select all cells then copy the clipboard to a
    'dataobject and clear the selection, saving the user from having to click a
    'cell after copying
    Private Sub CopyToClipboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToClipboardToolStripMenuItem.Click
        Clipboard.Clear()
        ' GetClipboardContent copies only selected cells, so select everything first; header text
        ' is included because of ClipboardCopyMode.
        DataGridView1.SelectAll()
        Dim dataObj As DataObject = _
            DataGridView1.GetClipboardContent()
        ' A grid with no cells gives no content; the clipboard then stays cleared.
        If dataObj IsNot Nothing Then Clipboard.SetDataObject(dataObj)
        ' The data object already holds the copied text, so clearing the selection leaves the
        ' clipboard intact.
        DataGridView1.ClearSelection()
    End Sub

    'Save to file
    Private Sub SaveToFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToFileToolStripMenuItem.Click
        Form1.writeback()
    End Sub

#End Region

End Class
