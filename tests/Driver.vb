Imports System.Reflection

''' <summary>
''' Drives MainForm as a user would: shows it, clicks its controls by name, answers the InputBox
''' from a WinForms timer and reads each MsgBox1B that the click opens. A test class inherits it,
''' so that each test has a form of its own.
''' </summary>
Public Class Driver
    Implements IDisposable

    Public ReadOnly Main As New MainForm()
    ' Label1_1B, Label2_1B and the button colour of each MsgBox1B, in the order they showed.
    Public ReadOnly Notices As New List(Of String())
    Private ReadOnly replies As New Queue(Of String)

    Sub New()
        Main.Show()
    End Sub

    ''' <summary>Disposes every form left open, MsgBox1B's default instance too, so that no later
    ''' test meets it.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
    End Sub

    Function Find(name As String) As Control
        Return Main.Controls.Find(name, True)(0)
    End Function

    Function Text(name As String) As String
        Return Find(name).Text
    End Function

    Function Colour(name As String) As Color
        Return Find(name).BackColor
    End Function

    ''' <summary>The form's own colour of that name, such as iro_RiskN.</summary>
    Function Iro(name As String) As Color
        Return CType(GetType(MainForm).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Main), Color)
    End Function

    ''' <summary>Clicks the named control; each input answers the next InputBox.</summary>
    Sub Click(name As String, ParamArray inputs() As String)
        For Each s In inputs
            replies.Enqueue(s)
        Next
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
        Try
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Find(name), {EventArgs.Empty})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        Finally
            timer.Stop()
            ' Lets the dialogs finish closing and takes in the quit that Application.Exit posts,
            ' so that the next dialog runs as usual.
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>Selects a tab and clicks the tab control, as a click on the tab does.</summary>
    Sub SelectTab(page As String)
        CType(Find("TabControl_MainForm"), TabControl).SelectedTab = CType(Find(page), TabPage)
        Click("TabControl_MainForm")
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
            If dialog Is Main OrElse Not dialog.Visible Then Continue For
            Dim box = dialog.Controls.OfType(Of TextBox).FirstOrDefault()
            If box IsNot Nothing Then
                box.Text = replies.Dequeue()
                dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
            ElseIf dialog.Name = "MsgBox1B" Then
                Dim button = dialog.Controls("Button10_1B")
                Notices.Add({dialog.Controls("Label1_1B").Text, dialog.Controls("Label2_1B").Text, button.BackColor.ToArgb().ToString()})
                CType(button, Button).PerformClick()
            End If
        Next
    End Sub
End Class
