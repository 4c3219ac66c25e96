''' <summary>
''' Main form. Button1 ("avanti") stores the GCS score in gcs and goes on to Form2.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The form is hidden, not closed, so Form2's "indietro" shows it again with its value.
        gcs = NumericUpDown1.Value
        Me.Hide()
        Form2.Show()
    End Sub
End Class
