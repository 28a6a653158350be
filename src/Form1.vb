''' <summary>
''' Startup form, never seen: reads the CSV file into Form3's grid and writes that table back.
''' </summary>
Public Class Form1

    Private table As DataTable

#Region "Events"

    'Form3 is the main window: at start this form asks for the data file and is never shown;
    'cancel ends the program
    Protected Overrides Sub SetVisibleCore(value As Boolean)
        If value AndAlso Not IsHandleCreated Then
            CreateHandle()
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                readfile(OpenFileDialog1.FileName)
            Else
                Close()
            End If
        End If
        MyBase.SetVisibleCore(False)
    End Sub

#End Region

#Region "Methods"

    'first line: column names; every further line: a row
    Public Sub readfile(path As String)
        table = New DataTable()
        Using parser As New FileIO.TextFieldParser(path)
            parser.SetDelimiters(",")
            For Each name As String In parser.ReadFields()
                table.Columns.Add(name)
            Next
            While Not parser.EndOfData
                table.Rows.Add(parser.ReadFields())
            End While
        End Using
        Form3.DataGridView1.DataSource = table
        Form3.Show()
    End Sub

    'Save to file; cancel writes nothing
    Public Sub writeback()
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            writeback(SaveFileDialog1.FileName)
        End If
    End Sub

    Public Sub writeback(path As String)
        Using writer As New IO.StreamWriter(path)
            writer.WriteLine(csvline(From column As DataColumn In table.Columns Select column.ColumnName))
            For Each row As DataRow In table.Rows
                writer.WriteLine(csvline(row.ItemArray))
            Next
        End Using
    End Sub

    'each field in double quotes, inner quotes doubled
    Private Function csvline(fields As IEnumerable(Of Object)) As String
        Return String.Join(",", From field In fields Select """" & field.ToString().Replace("""", """""") & """")
    End Function

#End Region

End Class
