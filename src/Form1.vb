Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' A new Form2 for every save, so that Form2_Load runs each time.
            Dim editor As New Form2
            editor.loadedSave = New TESave With {.SaveFile = OpenFileDialog1.FileName}
            editor.Show()
        End If
    End Sub
End Class
