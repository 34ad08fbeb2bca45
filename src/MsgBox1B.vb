''' <summary>
''' Modal notice dialog shared by the main form, which fills its two labels and button before
''' calling ShowDialog. Its single button closes it, returning control to the waiting caller.
''' </summary>
Public NotInheritable Class MsgBox1B

    Private Sub MsgBox1B_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("確認", applicationTitle)
    End Sub

    Private Sub Button10_1B_Click(sender As Object, e As EventArgs) Handles Button10_1B.Click
        Me.Close()
    End Sub
End Class
