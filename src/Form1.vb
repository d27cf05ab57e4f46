''' <summary>
''' Computes power, weighted and midrange means of three numbers and draws them as a marker chart.
''' The three horizontal scroll bars set the elements and the two track bars set their weights.
''' Form1_Load reads every control, writes all the results to labels, and replaces PictureBox1's
''' bitmap, so it serves as the startup code and also as the refresh routine. Every ValueChanged and
''' Click handler first adjusts linked controls and then calls Form1_Load again. The only state
''' shared between calls is held in the controls and the displayed image.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every handler calls this routine with its own sender and e, which are ignored. All results
    ''' are rebuilt from the current control values on each call.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim x As Double          'X要素
        Dim y As Double          'Y要素
        Dim z As Double          'Z要素
        Dim a As Double
        Dim b As Double
        Dim c As Double
        Dim m1 As Double
        Dim m2 As Double
        Dim m3 As Double
        Dim m4 As Double
        Dim m5 As Double
        Dim d1 As Double
        Dim d2 As Double
        Dim d3 As Double
        Dim d4 As Double
        Dim d5 As Double
        Dim max As Double
        Dim min As Double
        Dim med As Double
        Dim mdm1 As Double
        Dim mdm2 As Double
        Dim mdm3 As Double
        Dim mdm4 As Double
        Dim mdm5 As Double
        Dim l As Integer
        Dim chartBitmap As Bitmap
        Dim g As Graphics
        Dim r As Integer
        Dim pen0 As Pen
        Dim sb As SolidBrush
        Dim sg As SolidBrush
        Dim q As Integer

        '0.0 ～ 10.0をスクロールバーより指定する
        x = HScrollBar1.Value / 10.0
        ' Each element is its bar's Value divided by 10, so a Value of 100 (set by Button3) gives
        ' 10.0, the right end of the chart.
        y = HScrollBar2.Value / 10.0
        z = HScrollBar3.Value / 10.0

        Label1.Text = Format(x, "0.0")
        Label2.Text = Format(y, "0.0")
        Label3.Text = Format(z, "0.0")

        'a，b，cの計算
        a = (30 - TrackBar1.Value) / 30.0
        ' The TrackBar1 terms cancel, so a + b + c is always 1. The weights are all non-negative
        ' while 0 ≤ TrackBar2 ≤ TrackBar1 ≤ 30, and the track bar handlers keep that order.
        ' Example: TrackBar1 = 20 and TrackBar2 = 10 give a = b = c = 1/3.
        b = (TrackBar1.Value - TrackBar2.Value) / 30.0
        c = TrackBar2.Value / 30.0

        ' The percent labels are rounded to whole numbers, so a weight of 1/3 shows as 33 here and
        ' as 0.33 below.
        Label4.Text = Format(a * 100.0, "0")
        Label5.Text = Format(b * 100.0, "0")
        Label6.Text = Format(c * 100.0, "0")
        Label16.Text = Format(a, "0.00")
        Label17.Text = Format(b, "0.00")
        Label18.Text = Format(c, "0.00")

        '3乗平均平方根
        m1 = ((x ^ 3 + y ^ 3 + z ^ 3) / 3) ^ (1 / 3)
        '2乗平均平方根
        m2 = ((x ^ 2 + y ^ 2 + z ^ 2) / 3) ^ (1 / 2)
        '相加平均
        m3 = (x + y + z) / 3
        '相乗平均
        m4 = (x * y * z) ^ (1 / 3)
        '調和平均
        If x = 0 Or y = 0 Or z = 0 Then
            ' Any zero element pulls the harmonic mean to its limit of 0. This also keeps 1/0 from
            ' producing Infinity.
            m5 = 0
        Else
            m5 = 3 / (1 / x + 1 / y + 1 / z)
        End If

        '一般化平均
        '加重３乗平均平方根
        d1 = (a * x ^ 3 + b * y ^ 3 + c * z ^ 3) ^ (1 / 3)
        '加重２乗平均平方根
        d2 = (a * x ^ 2 + b * y ^ 2 + c * z ^ 2) ^ (1 / 2)
        '加重相加平均
        d3 = a * x + b * y + c * z
        '加重相乗平均
        d4 = (x ^ (3 * a) * y ^ (3 * b) * z ^ (3 * c)) ^ (1 / 3)
        '加重調和平均

        If (x = 0 Or y = 0 Or z = 0) Then
            ' A zero element whose weight is also zero is left out of the sum, because 0 * (1/0)
            ' would be NaN in Double arithmetic. A zero element with a positive weight falls to
            ' the Else branch and gives 0. Example: a = 0, x = 0, y = 2, z = 4, b = c = 0.5 gives
            ' 1/(0.25 + 0.125) ≈ 2.67.
            If a = 0 And x = 0 And b = 0 And y = 0 And z <> 0 Then
                ' Here a and b are both zero, which forces c to 1, so the result is z itself. The
                ' next two branches are the same case for x and for y.
                d5 = 1 / (c * (1 / z))
            ElseIf b = 0 And y = 0 And c = 0 And z = 0 And x <> 0 Then
                d5 = 1 / (a * (1 / x))
            ElseIf c = 0 And z = 0 And a = 0 And x = 0 And y <> 0 Then
                d5 = 1 / (b * (1 / y))
            ElseIf a = 0 And x = 0 And y <> 0 And z <> 0 Then
                d5 = 1 / (b * (1 / y) + c * (1 / z))
            ElseIf b = 0 And y = 0 And z <> 0 And x <> 0 Then
                d5 = 1 / (c * (1 / z) + a * (1 / x))
            ElseIf c = 0 And z = 0 And x <> 0 And y <> 0 Then
                d5 = 1 / (a * (1 / x) + b * (1 / y))
            Else
                ' A zero element carries weight, or every element is zero, so the mean is taken as
                ' 0.
                d5 = 0
            End If
        Else
            ' All elements are nonzero here. The guard returns 0 instead of dividing by a zero
            ' weighted sum.
            If a * (1 / x) + b * (1 / y) + c * (1 / z) = 0 Then
                d5 = 0
            Else
                d5 = 1 / (a * (1 / x) + b * (1 / y) + c * (1 / z))
            End If
        End If

        'ミッドレンジ
        '最大値
        max = Math.Max(Math.Max(x, y), z)
        '最小値
        min = Math.Min(Math.Min(x, y), z)
        '中央値
        med = Math.Min(Math.Min(Math.Max(x, y), Math.Max(y, z)), Math.Max(z, x))
        'ミッドレンジ（3乗平均平方根）
        mdm1 = ((max ^ 3 + min ^ 3) / 2) ^ (1 / 3)
        'ミッドレンジ（2乗平均平方根）
        mdm2 = Math.Sqrt((max ^ 2 + min ^ 2) / 2)
        'ミッドレンジ（相加平均）
        mdm3 = (max + min) / 2
        'ミッドレンジ（相乗平均）
        mdm4 = Math.Sqrt(max * min)
        'ミッドレンジ（調和平均）
        If max = 0 And min = 0 Then
            mdm5 = 0
        Else
            mdm5 = 2 * max * min / (max + min)
        End If

        ' Every mean and order statistic is shown rounded to one decimal place.
        Label20.Text = Format(m1, "0.0")
        Label21.Text = Format(m2, "0.0")
        Label22.Text = Format(m3, "0.0")
        Label23.Text = Format(m4, "0.0")
        Label24.Text = Format(m5, "0.0")
        Label25.Text = Format(d1, "0.0")
        Label26.Text = Format(d2, "0.0")
        Label27.Text = Format(d3, "0.0")
        ' Raising each power to 1/3 leaves x^a * y^b * z^c. Math.Pow(0, 0) is 1, so a zero element
        ' with zero weight drops out. With equal weights of 1/3 this equals m4.
        Label28.Text = Format(d4, "0.0")
        Label29.Text = Format(d5, "0.0")
        Label30.Text = Format(max, "0.0")
        ' The median is the smallest of the three pairwise maxima. Example: x = 2, y = 7, z = 5
        ' gives min(7, 7, 5) = 5.
        Label31.Text = Format(med, "0.0")
        Label32.Text = Format(min, "0.0")
        Label33.Text = Format(mdm1, "0.0")
        Label34.Text = Format(mdm2, "0.0")
        Label35.Text = Format(mdm3, "0.0")
        Label36.Text = Format(mdm4, "0.0")
        Label37.Text = Format(mdm5, "0.0")

        '各設定値のビットマップを生成し、pictureBox1に表示
        l = 5
        ' 18 rows, each 20 px tall and spaced 25 px apart, fit in 450 px (the last row ends at
        ' 445). The bar cell spans x 0–205 and the colour swatch spans x 210–230, both within the
        ' 240 px width.
        chartBitmap = New Bitmap(240, 450)
        g = Graphics.FromImage(chartBitmap)
        pen0 = New Pen(Color.FromArgb(255, 0, 0, 0), 1)
        sb = New SolidBrush(Color.FromArgb(255, 255, 255, 255))
        sg = New SolidBrush(Color.FromArgb(255, 192, 192, 192))
        ' Rows 0–4 show m1–m5, rows 5–9 show d1–d5, rows 10–12 show max, med and min, and rows
        ' 13–17 show mdm1–mdm5. The white and gray backgrounds alternate by group.
        For r = 0 To 17
            Select Case r
                Case 0 To 4, 10 To 12
                    g.FillRectangle(sb, 0, 25 * r, 200 + l, 20)
                Case 5 To 9, 13 To 17
                    g.FillRectangle(sg, 0, 25 * r, 200 + l, 20)
            End Select

            g.DrawRectangle(pen0, 0, 25 * r, 200 + l, 20)
            g.DrawRectangle(pen0, 210, 25 * r, 20, 20)

            Select Case r
                Case 0
                    ' Multiplying by 20 maps 0–10 onto 0–200 px, rounded on assignment to the
                    ' Integer q. The 5 px wide marker for 10.0 ends at 205, the cell's right edge.
                    ' The unweighted rows use alpha 192, so their markers are drawn translucent.
                    q = m1 * 20.0 : Using br As New SolidBrush(Color.FromArgb(192, 192, 192, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    ' This line reuses q, so it must follow the marker draw. Scaling by 255/200
                    ' turns the position into a channel intensity. Example: q = 100 gives 127.5,
                    ' which is stored as 128 under Visual Basic's round-half-to-even rule. Each
                    ' later row repeats this pair of steps with its own colours.
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, q, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 1
                    q = m2 * 20.0 : Using br As New SolidBrush(Color.FromArgb(192, 192, 0, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, 0, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 2
                    q = m3 * 20.0 : Using br As New SolidBrush(Color.FromArgb(192, 192, 0, 192)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, 0, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 3
                    q = m4 * 20.0 : Using br As New SolidBrush(Color.FromArgb(192, 0, 0, 192)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 0, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 4
                    q = m5 * 20.0 : Using br As New SolidBrush(Color.FromArgb(192, 0, 192, 192)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, q, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 5
                    q = d1 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 255, 255, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, q, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 6
                    q = d2 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 255, 0, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, 0, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 7
                    q = d3 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 255, 0, 255)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, 0, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 8
                    q = d4 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 0, 255)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 0, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 9
                    q = d5 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 255, 255)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, q, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 10
                    q = max * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 255, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, q, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 11
                    q = med * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 128, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    ' The median swatch uses half intensity on red and blue. q / 2 is a Double and
                    ' is converted to an integer channel value when passed.
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q / 2, q, q / 2)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 12
                    q = min * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 32, 0)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    ' The minimum swatch is gray, with all three channels set equal.
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, q, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 13
                    q = mdm1 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 255, 255, 128)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, q, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 14
                    q = mdm2 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 255, 128, 128)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, 0, 0)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 15
                    q = mdm3 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 255, 128, 255)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, q, 0, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 16
                    q = mdm4 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 128, 128, 255)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, 0, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

                Case 17
                    q = mdm5 * 20.0 : Using br As New SolidBrush(Color.FromArgb(255, 128, 255, 255)) : g.FillRectangle(br, q, 25 * r, l, 20) : End Using
                    q = q * 255 / 200.0 : Using br As New SolidBrush(Color.FromArgb(255, 0, q, q)) : g.FillRectangle(br, 210, 25 * r, 20, 20) : End Using

            End Select
        Next
        ' This releases the graphics context, pen and background brushes. The per-row brushes are
        ' already released by their Using blocks.
        g.Dispose() : pen0.Dispose() : sb.Dispose() : sg.Dispose()
        ' The chart drawn last time is replaced, so its bitmap is released.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        ' The PictureBox keeps the bitmap until the next call disposes it.
        PictureBox1.Image = chartBitmap

    End Sub

    'Scrollbar1のX要素修正時に呼び出される
    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged

        ' RadioButton2 ties all three bars. RadioButton3 ties X and Y, RadioButton4 ties Y and Z,
        ' and RadioButton5 ties X and Z. Otherwise only the moved bar changes. Each assignment can
        ' raise the other bar's ValueChanged, which also calls Form1_Load, so one move may redraw
        ' several times.
        If RadioButton2.Checked = True Then
            HScrollBar2.Value = HScrollBar1.Value
            HScrollBar3.Value = HScrollBar1.Value
        ElseIf RadioButton3.Checked = True Then
            HScrollBar2.Value = HScrollBar1.Value
        ElseIf RadioButton5.Checked = True Then
            HScrollBar3.Value = HScrollBar1.Value
        End If

        ' The chart and labels are recomputed after any linked bars have been updated.
        Form1_Load(sender, e)

    End Sub

    'Scrollbar2のY要素修正時に呼び出される
    Private Sub HScrollBar2_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar2.ValueChanged
        ' This applies the same pairing as the X handler, seen from Y: RadioButton3 pulls X along
        ' and RadioButton4 pulls Z along.
        If RadioButton2.Checked = True Then
            HScrollBar1.Value = HScrollBar2.Value
            HScrollBar3.Value = HScrollBar2.Value
        ElseIf RadioButton3.Checked = True Then
            HScrollBar1.Value = HScrollBar2.Value
        ElseIf RadioButton4.Checked = True Then
            HScrollBar3.Value = HScrollBar2.Value
        End If

        Form1_Load(sender, e)

    End Sub

    'Scrollbar3のZ要素修正時に呼び出される
    Private Sub HScrollBar3_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar3.ValueChanged
        ' From Z, RadioButton4 pulls Y along and RadioButton5 pulls X along.
        If RadioButton2.Checked = True Then
            HScrollBar1.Value = HScrollBar3.Value
            HScrollBar2.Value = HScrollBar3.Value
        ElseIf RadioButton4.Checked = True Then
            HScrollBar2.Value = HScrollBar3.Value
        ElseIf RadioButton5.Checked = True Then
            HScrollBar1.Value = HScrollBar3.Value
        End If

        Form1_Load(sender, e)

    End Sub

    Private Sub TrackBar1_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar1.ValueChanged

        ' This keeps TrackBar2 ≤ TrackBar1 so that b stays non-negative. Example: moving TrackBar1
        ' to 10 while TrackBar2 is 15 pushes TrackBar2 to 10, giving b = 0.
        If TrackBar1.Value < TrackBar2.Value Then
            TrackBar2.Value = TrackBar1.Value
        End If

        Form1_Load(sender, e)

    End Sub

    Private Sub TrackBar2_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar2.ValueChanged
        ' Raising TrackBar2 above TrackBar1 drags TrackBar1 up with it. c then grows at a's
        ' expense while b stays at 0.
        If TrackBar2.Value > TrackBar1.Value Then
            TrackBar1.Value = TrackBar2.Value
        End If

        Form1_Load(sender, e)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Sets every element to 0.0. Each assignment can fire a bar's ValueChanged handler, and
        ' the final call refreshes once more.
        HScrollBar1.Value = 0
        HScrollBar2.Value = 0
        HScrollBar3.Value = 0
        Form1_Load(sender, e)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Sets every element to 5.0.
        HScrollBar1.Value = 50
        HScrollBar2.Value = 50
        HScrollBar3.Value = 50
        Form1_Load(sender, e)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Sets every element to 10.0, the top of the chart scale.
        HScrollBar1.Value = 100
        HScrollBar2.Value = 100
        HScrollBar3.Value = 100
        Form1_Load(sender, e)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' This gives a = 1 and b = c = 0, so each weighted mean reduces to x.
        TrackBar1.Value = 0
        TrackBar2.Value = 0
        Form1_Load(sender, e)
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        ' This gives b = 1, so each weighted mean reduces to y.
        TrackBar1.Value = 30
        TrackBar2.Value = 0
        Form1_Load(sender, e)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' This gives c = 1, so each weighted mean reduces to z.
        TrackBar1.Value = 30
        TrackBar2.Value = 30
        Form1_Load(sender, e)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' This gives a = b = c = 1/3, so d1–d5 match the unweighted m1–m5.
        TrackBar1.Value = 20
        TrackBar2.Value = 10
        Form1_Load(sender, e)
    End Sub
End Class
