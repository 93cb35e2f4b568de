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

End Class
