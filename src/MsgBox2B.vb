' Shows a yes/no confirmation dialog; each button stores the choice as "Yes" or "No" in
' MainForm.Msg_YesNo and closes the form, leaving the answer readable after closing.
Imports System.IO

Public NotInheritable Class MsgBox2B
    ''' <summary>
    ''' Holds the Japanese label of the pressed button; it keeps both labels until a click.
    ''' </summary>
    Dim Msg_YesNo = "はい、いいえ"

    Private Sub MsgBox2B_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim appTitle As String
        If My.Application.Info.Title <> "" Then
            appTitle = My.Application.Info.Title
        Else
            appTitle = Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Me.Text = String.Format("確認", appTitle)
    End Sub


    Private Sub Button_22_MsgBox2B_Click(sender As Object, e As EventArgs) Handles Button_22_MsgBox2B.Click '[いいえ] Click
        Msg_YesNo = "いいえ"
        ' MainForm gets the English word, unlike the local field.
        MainForm.Msg_YesNo = "No"
        Me.Close()
    End Sub

    Private Sub Button_21_MsgBox2B_Click(sender As Object, e As EventArgs) Handles Button_21_MsgBox2B.Click '[はい] Click
        Msg_YesNo = "はい"
        MainForm.Msg_YesNo = "Yes"
        Me.Close()
    End Sub

End Class
