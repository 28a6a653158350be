''' <summary>
''' Declares a form class whose single method takes event arguments and runs no code.
''' </summary>
Public Class Form2

#Region "Methods"

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
    End Sub

#End Region

End Class
