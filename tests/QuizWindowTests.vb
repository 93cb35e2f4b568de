''' <summary>
''' All Windows Forms tests stay in this one class, so that xunit never runs two of them at once.
''' </summary>
Public Class QuizWindowTests

    <Fact>
    Public Sub StartOpensTheQuizWindowAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim title As String = Nothing, heading As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   If Application.OpenForms.Count = 0 Then Return
                                   timer.Stop()
                                   shown = Application.OpenForms(0)
                                   title = shown.Text
                                   heading = shown.Controls("lblTitle").Text
                                   shown.Close()
                               End Sub
        timer.Start()
        Interface2.My.MyApplication.Main(New String() {})
        Assert.IsType(Of Interface2.frmMain)(shown)
        Assert.Equal("Interface 2", title)
        Assert.Equal("Animal Quiz!!!", heading)
    End Sub

    <Fact>
    Public Sub TrueSaysCorrect()
        Assert.Equal("Correct!", MessageAfterClicking(Function(form) form.btnTrue))
    End Sub

    <Fact>
    Public Sub FalseSaysWrong()
        Assert.Equal("Wrong!", MessageAfterClicking(Function(form) form.btnFalse))
    End Sub

    ''' <summary>
    ''' Runs frmMain, clicks the button, reads and closes the message box that opens, and checks that the quiz window stays open.
    ''' Under Mono a message box is a Form in Application.OpenForms, its text in the private field msgbox_text.
    ''' </summary>
    Private Shared Function MessageAfterClicking(pick As Func(Of Interface2.frmMain, Button)) As String
        Dim form As New Interface2.frmMain()
        Dim message As String = Nothing
        Dim stillOpen As Boolean
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                   If box IsNot Nothing Then
                                       message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                       box.Close()
                                   Else
                                       timer.Stop()
                                       stillOpen = form.Visible
                                       form.Close()
                                   End If
                               End Sub
        AddHandler form.Shown, Sub()
                                   timer.Start()
                                   pick(form).PerformClick()
                               End Sub
        Application.Run(form)
        Assert.True(stillOpen)
        Return message
    End Function
End Class
