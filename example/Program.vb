' The caller's part: open Form2 at topic tek (first argument), then print the chosen tek and tek2.
Module Program
    <STAThread>
    Sub Main(args As String())
        Dim form As New obuc1.Form2()
        If args.Length > 0 Then form.tek = CInt(args(0))
        form.ShowDialog()
        Console.WriteLine(form.tek)
        Console.WriteLine(form.tek2)
    End Sub
End Module
