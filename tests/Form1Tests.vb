''' <summary>
''' Each job of the window, driven as the user drives it: Form1 is shown, its scroll bars, track
''' bars, radio buttons and buttons are set, and the labels and the chart are read.
''' </summary>
Public Class Form1Tests

    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        ' Show raises Form1's Load event, which construction alone does not, so each test reads
        ' the labels and chart as a user would see them on opening the window.
        form.Show()
        Return form
    End Function

    Private Shared Sub SetValues(form As Form1, x As Integer, y As Integer, z As Integer)
        form.HScrollBar1.Value = x
        form.HScrollBar2.Value = y
        form.HScrollBar3.Value = z
    End Sub

    ''' <summary>
    ''' Joins the label texts with single spaces in argument order, so one expected string checks
    ''' several labels at once.
    ''' </summary>
    Private Shared Function Texts(ParamArray labels As Label()) As String
        Return String.Join(" ", labels.Select(Function(label) label.Text))
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsLabelsComputed()
        Dim app As New Global.WindowsApplication10.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is the protected application-framework step that assigns MainForm;
        ' invoking it by reflection builds the startup form without entering the message loop that
        ' Run would start.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim form As Form1 = app.GetType().GetProperty("MainForm", flags).GetValue(app)
        form.Show()

        Assert.Equal("3者平均", form.Text)
        Assert.Equal("0.0 0.0 0.0 33 33 33 0.33 0.33 0.33",
                     Texts(form.Label1, form.Label2, form.Label3, form.Label4, form.Label5, form.Label6, form.Label16, form.Label17, form.Label18))
        ' Controls finds a label by name only among the form's direct children, so a label inside
        ' a container would come back as Nothing here.
        For n = 20 To 37
            Assert.Equal("0.0", form.Controls("Label" & n).Text)
        Next
        Assert.Equal(New Size(240, 450), form.PictureBox1.Image.Size)
        Assert.Equal(New Size(230, 400), form.PictureBox2.Image.Size)
    End Sub

    <Fact>
    Public Sub ScrollBarsSetXYZAndTheUnweightedMeans()
        Dim form = Shown()
        SetValues(form, 20, 40, 60)

        ' Scroll value 20 shows as 2.0, so each label reads its bar's value divided by 10.
        Assert.Equal("2.0 4.0 6.0", Texts(form.Label1, form.Label2, form.Label3))
        ' With 2, 4 and 6, Label22 is the arithmetic mean (2+4+6)/3 = 4.0, and Label24 is the
        ' harmonic mean 3/(1/2+1/4+1/6) ≈ 3.27, shown as 3.3.
        Assert.Equal("4.6 4.3 4.0 3.6 3.3", Texts(form.Label20, form.Label21, form.Label22, form.Label23, form.Label24))
        ' Maximum, median and minimum, in that order.
        Assert.Equal("6.0 4.0 2.0", Texts(form.Label30, form.Label31, form.Label32))
        Assert.Equal("4.8 4.5 4.0 3.5 3.0", Texts(form.Label33, form.Label34, form.Label35, form.Label36, form.Label37))
    End Sub

    <Fact>
    Public Sub TrackBarsSetTheWeightsAndTheWeightedMeans()
        Dim form = Shown()
        SetValues(form, 20, 40, 60)
        form.TrackBar1.Value = 15
        form.TrackBar2.Value = 0

        ' The asserted weights fit X = (30 − TrackBar1)/30, Y = (TrackBar1 − TrackBar2)/30 and Z =
        ' TrackBar2/30, so 15 and 0 give 50, 50 and 0.
        Assert.Equal("50 50 0 0.50 0.50 0.00",
                     Texts(form.Label4, form.Label5, form.Label6, form.Label16, form.Label17, form.Label18))
        ' Z has weight 0, so Label27 is 0.5·2 + 0.5·4 = 3.0 and Label29 is 1/(0.5/2 + 0.5/4) ≈
        ' 2.67, shown as 2.7.
        Assert.Equal("3.3 3.2 3.0 2.8 2.7", Texts(form.Label25, form.Label26, form.Label27, form.Label28, form.Label29))
    End Sub

    ' Each string names the bars that end at the moved value when X, Y or Z is moved.
    <Theory>
    <InlineData(1, "X", "Y", "Z")>
    <InlineData(2, "XYZ", "XYZ", "XYZ")>
    <InlineData(3, "XY", "XY", "Z")>
    <InlineData(4, "X", "YZ", "YZ")>
    <InlineData(5, "XZ", "Y", "XZ")>
    Public Sub RadioButtonsLinkTheScrollBars(radio As Integer, movingX As String, movingY As String, movingZ As String)
        Dim form = Shown()
        ' The radio buttons are children of GroupBox1, not of the form, so they are looked up
        ' there.
        CType(form.GroupBox1.Controls("RadioButton" & radio), RadioButton).Checked = True
        Dim bars = {form.HScrollBar1, form.HScrollBar2, form.HScrollBar3}
        Dim linked = {movingX, movingY, movingZ}
        For moved = 0 To 2
            ' Button1 zeroes all three bars before each move, so only bars that followed the moved
            ' one can read 3.0.
            form.Button1.PerformClick()
            bars(moved).Value = 30
            Dim follows = linked(moved)
            ' For follows "XY" this builds "3.0 3.0 0.0".
            Dim expected = String.Join(" ", "XYZ".Select(Function(bar) If(follows.Contains(bar), "3.0", "0.0")))
            Assert.Equal(expected, Texts(form.Label1, form.Label2, form.Label3))
        Next
    End Sub

    <Fact>
    Public Sub ValuePresetButtonsSetXYZ()
        Dim form = Shown()
        form.Button2.PerformClick()
        ' Label22, the arithmetic mean, follows the preset because all three values are equal.
        Assert.Equal("5.0 5.0 5.0 5.0", Texts(form.Label1, form.Label2, form.Label3, form.Label22))
        form.Button3.PerformClick()
        Assert.Equal("10.0 10.0 10.0 10.0", Texts(form.Label1, form.Label2, form.Label3, form.Label22))
        form.Button1.PerformClick()
        Assert.Equal("0.0 0.0 0.0 0.0", Texts(form.Label1, form.Label2, form.Label3, form.Label22))
    End Sub

    <Fact>
    Public Sub WeightPresetButtonsSetTheWeights()
        Dim form = Shown()
        Dim weights = Function() Texts(form.Label4, form.Label5, form.Label6)
        form.Button4.PerformClick()
        Assert.Equal("100 0 0", weights())
        form.Button5.PerformClick()
        Assert.Equal("0 100 0", weights())
        form.Button6.PerformClick()
        Assert.Equal("0 0 100", weights())
        form.Button7.PerformClick()
        Assert.Equal("33 33 33", weights())
    End Sub

    <Fact>
    Public Sub ChartShowsEachMeanAsAMarkerAndASwatch()
        Dim form = Shown()
        form.Button2.PerformClick()
        Dim chart As Bitmap = form.PictureBox1.Image

        ' All 18 means are 5.0: each marker covers x = 100 to 104 and each swatch is at half brightness.
        For row = 0 To 17
            ' Rows are 25 pixels apart starting at y = 10; rows 0 to 4 and 10 to 12 have a white
            ' background, the others light gray.
            Dim y = 25 * row + 10
            Dim background = chart.GetPixel(50, y)
            ' Colors are compared as ARGB integers because a named color such as White is not
            ' Equal to the same value built with FromArgb.
            Assert.Equal(If(row <= 4 OrElse (row >= 10 AndAlso row <= 12), Color.White, Color.FromArgb(192, 192, 192)).ToArgb(), background.ToArgb())
            Assert.Equal(background, chart.GetPixel(99, y))
            Assert.NotEqual(background, chart.GetPixel(102, y))
            Assert.Equal(background, chart.GetPixel(105, y))
            Dim swatch = chart.GetPixel(220, y)
            Assert.Equal(128, Math.Max(swatch.R, Math.Max(swatch.G, swatch.B)))
        Next

        ' A redraw replaces the chart and releases the one it replaces.
        form.Button1.PerformClick()
        Assert.NotSame(chart, form.PictureBox1.Image)
        ' Reading a property of a disposed Bitmap throws ArgumentException, which is how the test
        ' detects the release.
        Assert.Throws(Of ArgumentException)(Function() chart.Width)
    End Sub

    <Fact>
    Public Sub ZeroValueGivesZeroHarmonicMeans()
        Dim form = Shown()
        SetValues(form, 0, 40, 60)
        ' With X at zero and still carrying its default weight, all three labels drop to 0.0.
        Assert.Equal("0.0 0.0 0.0", Texts(form.Label24, form.Label29, form.Label37))
    End Sub

    ' A zero value with weight 0 is left out of the weighted harmonic mean.
    <Theory>
    <InlineData(0, 40, 60, 30, 15, "4.8")>
    <InlineData(20, 0, 60, 15, 15, "3.0")>
    <InlineData(20, 40, 0, 15, 0, "2.7")>
    <InlineData(0, 0, 60, 30, 30, "6.0")>
    <InlineData(20, 0, 0, 0, 0, "2.0")>
    <InlineData(0, 40, 0, 30, 0, "4.0")>
    Public Sub WeightedHarmonicMeanLeavesOutUnweightedZeroValues(x As Integer, y As Integer, z As Integer, track1 As Integer, track2 As Integer, expected As String)
        Dim form = Shown()
        SetValues(form, x, y, z)
        form.TrackBar1.Value = track1
        form.TrackBar2.Value = track2
        ' In the first row X has weight 0, so Y and Z share 50 each and Label29 is 1/(0.5/4 +
        ' 0.5/6) = 4.8.
        Assert.Equal(expected, form.Label29.Text)
    End Sub

    <Fact>
    Public Sub MedianIsTheMiddleValueWhereverItStands()
        Dim form = Shown()
        ' The value 40 stands first, last and in the middle in turn, so a 4.0 read from a fixed
        ' position would fail at least one case.
        For Each values In {({40, 20, 60}), ({20, 60, 40}), ({60, 40, 20})}
            SetValues(form, values(0), values(1), values(2))
            Assert.Equal("4.0", form.Label31.Text)
        Next
    End Sub

    <Fact>
    Public Sub TrackBar2StaysAtOrBelowTrackBar1()
        Dim form = Shown()
        form.TrackBar1.Value = 5
        ' With the formula above, 5 and 5 give 25/30, 0 and 5/30, shown as 83, 0 and 17.
        Assert.Equal(5, form.TrackBar2.Value)
        Assert.Equal("83 0 17", Texts(form.Label4, form.Label5, form.Label6))
        form.TrackBar2.Value = 25
        ' Raising TrackBar2 past TrackBar1 drags TrackBar1 up to 25, giving 5/30, 0 and 25/30.
        Assert.Equal(25, form.TrackBar1.Value)
        Assert.Equal("17 0 83", Texts(form.Label4, form.Label5, form.Label6))
    End Sub
End Class
