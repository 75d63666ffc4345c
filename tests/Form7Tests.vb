<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form7 as Module1.Main shows it: Load, both graphs, the enabling checkbox and the two
''' buttons that close it.
''' </summary>
Public Class Form7Tests
    ''' <summary>
    ''' Sets the inputs to values one by one, checking that the first change repaints box, then
    ''' that point i stands where value i maps on 0 to range, in column i of numLines.
    ''' </summary>
    Private Shared Sub AssertGraphFollows(box As PictureBox, inputs() As NumericUpDown, values() As Decimal, numLines As Integer, range As Single)
        ' The count is read right after the first value is set, so the form must repaint the box
        ' synchronously inside the value change. A repaint queued for later would leave the count
        ' at zero.
        Dim paints As Integer = 0
        AddHandler box.Paint, Sub() paints += 1
        inputs(0).Value = values(0)
        Assert.True(paints > 0)
        For i = 1 To inputs.Length - 1
            inputs(i).Value = values(i)
        Next
        ' The graph's zero line sits two pixels above the box's bottom edge.
        Dim bottom As Integer = box.Height - 2
        Using bmp As New Bitmap(box.Width, box.Height)
            box.DrawToBitmap(bmp, New Rectangle(0, 0, box.Width, box.Height))
            For i = 0 To inputs.Length - 1
                ' The "/" operator gives a Double, which is rounded into the Integer. With
                ' numLines 7 and eight inputs, the last point (i = 7) lands at the right edge,
                ' box.Width - 3.
                Dim x As Integer = i * (box.Width - 3) / numLines
                ' For example, if the box were 102 pixels high, bottom would be 100. Value 100 on
                ' range 200 would then give y = 100 - 1 - 50 = 49.
                Dim y As Integer = bottom - 1 - CInt(values(i) * bottom / range)
                ' The pixel must be exactly opaque black.
                Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(x, y).ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LoadFillsBothArraysFromTheDesignerInputs()
        Using f As New Form7()
            ' Show raises Load, and the two arrays are only filled at that point.
            f.Show()
            ' The order matters: element i of the array must be designer input i + 1.
            Assert.Equal(New NumericUpDown() {f.AceIncud1, f.AceIncud2, f.AceIncud3, f.AceIncud4, f.AceIncud5,
                f.AceIncud6, f.AceIncud7, f.AceIncud8, f.AceIncud9, f.AceIncud10}, f.AccelInc)
            Assert.Equal(New NumericUpDown() {f.AceRPMud1, f.AceRPMud2, f.AceRPMud3, f.AceRPMud4,
                f.AceRPMud5, f.AceRPMud6, f.AceRPMud7, f.AceRPMud8}, f.AccelRPMadj)
        End Using
    End Sub

    <Fact>
    Public Sub InjectionGraphPutsEachPointAtItsValueAndRedrawsOnChange()
        Using f As New Form7()
            f.Show()
            ' These values put points at the bottom, the middle and three-quarters of the 0 to 200
            ' range.
            AssertGraphFollows(f.PictureBox1, f.AccelInc, {100D, 50D, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 150D}, 10, 200)
        End Using
    End Sub

    <Fact>
    Public Sub CorrectionGraphPutsEachPointAtItsValueAndRedrawsOnChange()
        Using f As New Form7()
            f.Show()
            AssertGraphFollows(f.PictureBox4, f.AccelRPMadj, {0.5D, 0D, 0D, 0.25D, 0D, 0D, 0D, 0.75D}, 7, 1)
        End Using
    End Sub

    <Fact>
    Public Sub CheckboxEnablesAndDisablesAllEighteenInputs()
        Using f As New Form7()
            f.Show()
            ' The ten injection inputs plus the eight correction inputs make eighteen.
            Dim inputs = f.AccelInc.Concat(f.AccelRPMadj).ToArray()
            f.AccPumpUse.Checked = True
            Assert.All(inputs, Sub(n) Assert.True(n.Enabled))
            f.AccPumpUse.Checked = False
            Assert.All(inputs, Sub(n) Assert.False(n.Enabled))
        End Using
    End Sub

    ''' <summary>Runs Main, lets press fill the dialog once it is shown and click, and returns what Main wrote.</summary>
    Private Shared Function RunMain(press As Action(Of Form7)) As String
        Dim out As New IO.StringWriter()
        Dim saved = Console.Out
        ' This Windows Forms timer ticks on the message loop that ShowDialog runs inside Main. It
        ' polls every 50 ms until the dialog is visible.
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of Form7)().FirstOrDefault()
                                   If f IsNot Nothing AndAlso f.Visible Then
                                       ' The timer is stopped before press runs, so press acts
                                       ' only once.
                                       timer.Stop()
                                       press(f)
                                   End If
                               End Sub
        Console.SetOut(out)
        Try
            timer.Start()
            Module1.Main()
        Finally
            ' Restoring Console.Out in Finally keeps later tests writing to the real console, even
            ' if Main throws.
            Console.SetOut(saved)
            timer.Dispose()
        End Try
        Return out.ToString()
    End Function

    <Fact>
    Public Sub SaveWritesTheValuesAndCloseWritesNothing()
        Dim saved = RunMain(Sub(f)
                                f.AceIncud1.Value = 100
                                f.AceIncud10.Value = 7
                                f.AceRPMud2.Value = 0.75D
                                f.Button2.PerformClick()
                            End Sub)
        ' Button2 must close the dialog with DialogResult.Yes. The inputs that were left alone
        ' print as 0.
        Assert.Equal("100 0 0 0 0 0 0 0 0 7" & Environment.NewLine & "0 0.75 0 0 0 0 0 0" & Environment.NewLine, saved)
        Dim closed = RunMain(Sub(f)
                                 f.AceIncud1.Value = 100
                                 f.Button1.PerformClick()
                             End Sub)
        ' Button1 closes the dialog with some other result, so Main writes nothing.
        Assert.Equal("", closed)
    End Sub
End Class
