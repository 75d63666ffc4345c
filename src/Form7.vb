''' <summary>
''' Lets the user edit two curves with spin boxes and shows each one as a line chart. The chart in
''' PictureBox1 plots ten values on a 0 to 200 scale, and the chart in PictureBox4 plots eight
''' values on a 0 to 1 scale. Form7_Load gathers the designer's NumericUpDown controls into the
''' AccelInc and AccelRPMadj arrays, and both paint handlers read from those arrays. Load also
''' attaches ValueChanged handlers, so any edit repaints the matching chart. The AccPumpUse checkbox
''' enables or disables all eighteen spin boxes together.
''' </summary>
Public Class Form7
    Public AccelInc() As NumericUpDown
    Public AnsyncInc() As NumericUpDown
    Public AccelAdjust() As NumericUpDown
    Public AccelRPMadj() As NumericUpDown
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReDim with upper bound 9 gives ten slots. This order is the left-to-right order
        ' PictureBox1_Paint plots, and both paint handlers index these arrays, so they depend on
        ' this Load having filled them.
        ReDim AccelInc(9)
        AccelInc(0) = AceIncud1
        AccelInc(1) = AceIncud2
        AccelInc(2) = AceIncud3
        AccelInc(3) = AceIncud4
        AccelInc(4) = AceIncud5
        AccelInc(5) = AceIncud6
        AccelInc(6) = AceIncud7
        AccelInc(7) = AceIncud8
        AccelInc(8) = AceIncud9
        AccelInc(9) = AceIncud10

        ' Handlers are attached here rather than with Handles so that one routine serves every box
        ' in the array. A change repaints only the PictureBox1 chart.
        For i = 0 To AccelInc.Length - 1
            AddHandler AccelInc(i).ValueChanged, AddressOf AccelInc_ValueChanged
        Next


        ' Upper bound 7 gives eight entries, matching the eight points (i from 0 through numLines
        ' = 7) that PictureBox4_Paint reads.
        ReDim AccelRPMadj(7)
        AccelRPMadj(0) = AceRPMud1
        AccelRPMadj(1) = AceRPMud2
        AccelRPMadj(2) = AceRPMud3
        AccelRPMadj(3) = AceRPMud4
        AccelRPMadj(4) = AceRPMud5
        AccelRPMadj(5) = AceRPMud6
        AccelRPMadj(6) = AceRPMud7
        AccelRPMadj(7) = AceRPMud8

        For i = 0 To AccelRPMadj.Length - 1
            AddHandler AccelRPMadj(i).ValueChanged, AddressOf AccelRPMadj_ValueChanged
        Next
    End Sub

    

    ''' <summary>
    ''' Draws the 0 to 200 grid, one horizontal line every 50, with ten columns matching the 10% to
    ''' 100% labels, and joins the ten AccelInc values with a line.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim g As Graphics = e.Graphics
        Dim maxDataValue As Single

        Dim bottom As Integer
        Dim right As Integer
        Dim j As Single
        Dim numLines As Integer
        Dim i As Integer
        Dim x1 As Integer ' ラインの始点
        Dim y1 As Integer ' ラインの始点
        Dim x2 As Integer ' ラインの終点
        Dim y2 As Integer ' ラインの終点

        maxDataValue = 200
        numLines = 10

        Dim dataRange As Single = maxDataValue
        ' The zero line sits a couple of pixels above the bottom edge. A value v maps to y =
        ' bottom - 1 - CInt(v * bottom / 200), so with a height of 202 (bottom 200) a value of 50
        ' lands at 149 and 200 lands at -1.
        bottom = PictureBox1.Height - 2
        right = PictureBox1.Width - 3

        ' 縦ラインを引く。
        For j = 0.0! To maxDataValue Step 50
            g.DrawLine(Pens.LightGray, 0, bottom - 1 - CInt((j * bottom) / dataRange), right, bottom - 1 - CInt((j * bottom) / dataRange))
            ' Every grid value here (0, 50, 100, 150, 200) is even, so each line gets the 5 pixel
            ' tick.
            If j Mod 2 = 0 Then
                g.DrawLine(Pens.Black, 0, bottom - 1 - CInt((j * bottom) / dataRange), 5, bottom - 1 - CInt((j * bottom) / dataRange))
            Else
                g.DrawLine(Pens.Black, 0, bottom - 1 - CInt((j * bottom) / dataRange), 2, bottom - 1 - CInt((j * bottom) / dataRange))
            End If
        Next j
        ' 横ラインを引く。
        For i = 0 To numLines
            If i > 0 Then
                g.DrawLine(Pens.LightGray, CSng(i * right / numLines), bottom, CSng(i * right / numLines), 0)
                g.DrawLine(Pens.Black, CSng(i * right / numLines), bottom, CSng(i * right / numLines), bottom - 5)
            End If

        Next i
        '各点を表示
        For i = 0 To numLines - 1
            ' "/" yields a Double that is rounded into the Integer, so with right = 297 the point
            ' for i = 3 sits at 89.1, giving 89. Point i is placed at i tenths of the width, which
            ' puts the tenth value at nine tenths.
            x1 = i * right / numLines
            y1 = bottom - 1 - CInt((Convert.ToSingle(AccelInc(i).Value) * bottom) / dataRange)
            ' The segment to the next point is drawn before this point's dot, and the next dot
            ' comes in the following pass, so every dot ends up above the lines touching it. The
            ' last point has no successor and gets only its dot.
            If i < numLines - 1 Then
                x2 = ((i + 1) * right) / numLines
                y2 = bottom - 1 - CInt((Convert.ToSingle(AccelInc(i + 1).Value) * bottom) / dataRange)
                ' ラインを描く
                Using linePen As New Pen(Color.Blue, 3)
                    g.DrawLine(linePen, x1, y1, x2, y2)
                End Using
            End If

            g.FillEllipse(Brushes.Black, x1 - 3, y1 - 3, 6, 6)
        Next i
    End Sub

    


    Private Sub PictureBox4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox4.Paint
        Dim g As Graphics = e.Graphics
        Dim minDataValue As Single
        Dim maxDataValue As Single

        Dim bottom As Integer
        Dim right As Integer
        Dim i As Integer
        Dim j As Single
        Dim numLines As Integer
        Dim x1 As Integer ' ラインの始点
        Dim y1 As Integer ' ラインの始点
        Dim x2 As Integer ' ラインの終点
        Dim y2 As Integer ' ラインの終点

        maxDataValue = 1
        minDataValue = 0
        numLines = 7

        ' Values are shifted by minDataValue before scaling, so a value equal to minDataValue
        ' lands on the bottom grid line.
        Dim dataRange As Single = (maxDataValue - minDataValue)
        bottom = PictureBox4.Height - 2
        right = PictureBox4.Width - 3

        ' 縦ラインを引く。
        For j = minDataValue To maxDataValue Step 0.25
            If j = maxDataValue Then
                g.DrawLine(Pens.Black, 0, bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange), right,
                   bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange))
            Else
                g.DrawLine(Pens.LightGray, 0, bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange), right,
                   bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange))
                ' Since maxDataValue (1) is handled above, this is true only at 0, so only the zero
                ' line gets the long tick.
                If j Mod 1 = 0 Then
                    g.DrawLine(Pens.Black, 0, bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange), 5, bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange))
                Else
                    g.DrawLine(Pens.Black, 0, bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange), 2, bottom - 1 - CInt(((j - minDataValue) * bottom) / dataRange))
                End If
            End If
        Next j
        ' 横ラインを引く。
        For i = 0 To numLines
            If i > 0 Then
                g.DrawLine(Pens.LightGray, CSng(i * right / numLines), bottom, CSng(i * right / numLines), 0)
                g.DrawLine(Pens.Black, CSng(i * right / numLines), bottom, CSng(i * right / numLines), bottom - 5)
            End If

        Next i
        '各点を表示
        For i = 0 To numLines
            x1 = i * right / numLines
            ' With a height of 180, bottom is 178, so 0.5 maps to 177 - 89 = 88 and 0 maps to 177.
            y1 = bottom - 1 - CInt(((Convert.ToSingle(AccelRPMadj(i).Value) - minDataValue) * bottom) / dataRange)
            If i < numLines Then
                x2 = ((i + 1) * right) / numLines
                y2 = bottom - 1 - CInt(((Convert.ToSingle(AccelRPMadj(i + 1).Value) - minDataValue) * bottom) / dataRange)
                ' ラインを描く
                Using linePen As New Pen(Color.Blue, 3)
                    g.DrawLine(linePen, x1, y1, x2, y2)
                End Using
            End If

            g.FillEllipse(Brushes.Black, x1 - 3, y1 - 3, 6, 6)
        Next i
    End Sub
    ''' <summary>
    ''' Refresh invalidates the box and repaints it at once, so the chart follows the spin box while
    ''' its value is changing.
    ''' </summary>
    Private Sub AccelInc_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox1.Refresh()
    End Sub
    Private Sub AccelRPMadj_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox4.Refresh()
    End Sub

    ''' <summary>
    ''' Only Enabled is toggled: values are kept, and both charts go on drawing them while the boxes
    ''' are disabled. The controls are addressed directly rather than through the arrays, so this
    ''' does not depend on Load having run.
    ''' </summary>
    Private Sub AccPumpUse_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccPumpUse.CheckedChanged
        If AccPumpUse.Checked Then
            AceIncud1.Enabled = True
            AceIncud2.Enabled = True
            AceIncud3.Enabled = True
            AceIncud4.Enabled = True
            AceIncud5.Enabled = True
            AceIncud6.Enabled = True
            AceIncud7.Enabled = True
            AceIncud8.Enabled = True
            AceIncud9.Enabled = True
            AceIncud10.Enabled = True

            AceRPMud1.Enabled = True
            AceRPMud2.Enabled = True
            AceRPMud3.Enabled = True
            AceRPMud4.Enabled = True
            AceRPMud5.Enabled = True
            AceRPMud6.Enabled = True
            AceRPMud7.Enabled = True
            AceRPMud8.Enabled = True
        Else
            AceIncud1.Enabled = False
            AceIncud2.Enabled = False
            AceIncud3.Enabled = False
            AceIncud4.Enabled = False
            AceIncud5.Enabled = False
            AceIncud6.Enabled = False
            AceIncud7.Enabled = False
            AceIncud8.Enabled = False
            AceIncud9.Enabled = False
            AceIncud10.Enabled = False

            AceRPMud1.Enabled = False
            AceRPMud2.Enabled = False
            AceRPMud3.Enabled = False
            AceRPMud4.Enabled = False
            AceRPMud5.Enabled = False
            AceRPMud6.Enabled = False
            AceRPMud7.Enabled = False
            AceRPMud8.Enabled = False
        End If
    End Sub

   
End Class
