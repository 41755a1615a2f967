Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests
    ''' <summary>
    ''' Keeps the message loop running for about the given time, handling queued messages every 10
    ''' ms so timers and painting on the shown form can happen.
    ''' </summary>
    Private Shared Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub ClickOnLabel1StartsTheClock()
        Using form As New Form1()
            form.Show()
            Dim label1 = form.Controls("Label1"), label2 = form.Controls("Label2")
            Pump(300)
            Assert.Equal("Label1", label1.Text)
            Assert.Equal("Label2", label2.Text)

            ' OnClick is protected, so reflection is used to raise the label's Click event without
            ' a real mouse click.
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(label1, {EventArgs.Empty})
            Dim current = False
            ' The displayed time may lag the current second, so up to five checks about 300 ms
            ' apart give it time to catch up.
            For attempt = 1 To 5
                Pump(300)
                current = label1.Text = CStr(TimeOfDay) AndAlso label2.Text = CStr(Today)
                If current Then Exit For
            Next
            Assert.True(current, $"Label1 ""{label1.Text}"", Label2 ""{label2.Text}""")
        End Using
    End Sub

    <Fact>
    Public Sub EntryPointOpensForm1AndReturnsWhenItCloses()
        Dim mainForm As Form = Nothing, placeholder As String = Nothing
        Dim closeOnceShown As EventHandler =
            Sub()
                ' Idle fires many times, and the Nothing check makes sure only the first visible
                ' form is closed.
                If mainForm Is Nothing AndAlso Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).Visible Then
                    mainForm = Application.OpenForms(0)
                    placeholder = mainForm.Controls("Label1").Text
                    mainForm.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeOnceShown
        Try
            ' Invoke blocks until the entry point returns, so the Idle handler must close the form
            ' for the test to finish.
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Finally
            RemoveHandler Application.Idle, closeOnceShown
        End Try
        Assert.IsType(Of Form1)(mainForm)
        Assert.Equal("Label1", placeholder)
    End Sub
End Class
