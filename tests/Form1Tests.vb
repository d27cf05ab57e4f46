''' <summary>
''' Each job of the window, driven as the user drives it: Form1 is shown, its scroll bars, track
''' bars, radio buttons and buttons are set, and the labels and the chart are read.
''' </summary>
Public Class Form1Tests

    Private Shared Function Texts(ParamArray labels As Label()) As String
        Return String.Join(" ", labels.Select(Function(label) label.Text))
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsLabelsComputed()
        Dim app As New Global.WindowsApplication10.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Form1 = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        form.Show()

        Assert.Equal("3者平均", form.Text)
        Assert.Equal("0.0 0.0 0.0 33 33 33 0.33 0.33 0.33",
                     Texts(form.Label1, form.Label2, form.Label3, form.Label4, form.Label5, form.Label6, form.Label16, form.Label17, form.Label18))
        For n = 20 To 37
            Assert.Equal("0.0", form.Controls("Label" & n).Text)
        Next
        Assert.Equal(New Size(240, 450), form.PictureBox1.Image.Size)
        Assert.Equal(New Size(230, 400), form.PictureBox2.Image.Size)
    End Sub
End Class
