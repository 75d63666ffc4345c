''' <summary>
''' Shows the 加速設定 dialog and, when 設定値を保存 closes it, writes the ten injection-increase
''' values and then the eight engine-speed correction values, one set a line.
''' </summary>
Module Module1
    <STAThread()>
    Sub Main()
        Dim f As New Form7()
        If f.ShowDialog() = DialogResult.Yes Then
            Console.WriteLine(String.Join(" ", f.AccelInc.Select(Function(n) n.Value)))
            Console.WriteLine(String.Join(" ", f.AccelRPMadj.Select(Function(n) n.Value)))
        End If
    End Sub
End Module
