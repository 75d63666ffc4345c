<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form7 as Module1.Main shows it: Load, both graphs, the enabling checkbox and the two
''' buttons that close it.
''' </summary>
Public Class Form7Tests
    ''' <summary>The pixel where a graph's point i of numLines columns stands for value on 0 to range.</summary>
    Private Shared Function PointAt(box As PictureBox, numLines As Integer, i As Integer, value As Single, range As Single) As Color
        Dim top As Integer = box.Height - 2
        Dim x As Integer = i * (box.Width - 3) / numLines
        Dim y As Integer = top - 1 - CInt(value * top / range)
        Using bmp As New Bitmap(box.Width, box.Height)
            box.DrawToBitmap(bmp, New Rectangle(0, 0, box.Width, box.Height))
            Return bmp.GetPixel(x, y)
        End Using
    End Function

    <Fact>
    Public Sub LoadFillsBothArraysFromTheDesignerInputs()
        Using f As New Form7()
            f.Show()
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
            Dim paints As Integer = 0
            AddHandler f.PictureBox1.Paint, Sub() paints += 1
            f.AceIncud1.Value = 100
            Assert.True(paints > 0)
            f.AceIncud2.Value = 50
            f.AceIncud10.Value = 150
            Dim values() As Single = {100, 50, 0, 0, 0, 0, 0, 0, 0, 150}
            For i = 0 To 9
                Assert.Equal(Color.Black.ToArgb(), PointAt(f.PictureBox1, 10, i, values(i), 200).ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CorrectionGraphPutsEachPointAtItsValueAndRedrawsOnChange()
        Using f As New Form7()
            f.Show()
            Dim paints As Integer = 0
            AddHandler f.PictureBox4.Paint, Sub() paints += 1
            f.AceRPMud1.Value = 0.5D
            Assert.True(paints > 0)
            f.AceRPMud4.Value = 0.25D
            f.AceRPMud8.Value = 0.75D
            Dim values() As Single = {0.5, 0, 0, 0.25, 0, 0, 0, 0.75}
            For i = 0 To 7
                Assert.Equal(Color.Black.ToArgb(), PointAt(f.PictureBox4, 7, i, values(i), 1).ToArgb())
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CheckboxEnablesAndDisablesAllEighteenInputs()
        Using f As New Form7()
            f.Show()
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
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of Form7)().FirstOrDefault()
                                   If f IsNot Nothing AndAlso f.Visible Then
                                       timer.Stop()
                                       press(f)
                                   End If
                               End Sub
        Console.SetOut(out)
        Try
            timer.Start()
            Module1.Main()
        Finally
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
        Assert.Equal("100 0 0 0 0 0 0 0 0 7" & Environment.NewLine & "0 0.75 0 0 0 0 0 0" & Environment.NewLine, saved)
        Dim closed = RunMain(Sub(f)
                                 f.AceIncud1.Value = 100
                                 f.Button1.PerformClick()
                             End Sub)
        Assert.Equal("", closed)
    End Sub
End Class
