''' <summary>
''' Maximized list picker: loading preselects the item at tek, or the first item, and a double-click
''' stores the chosen index in tek and its one-based position in tek2 before closing, so callers
''' read these fields afterwards.
''' </summary>
Public Class Form2
    Public tek As Integer
    Public tek2 As Integer
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        If tek > 0 Then
            ' tek must be below the item count, since only values above zero come here.
            ListBox1.SelectedIndex = tek
        Else
            ListBox1.SelectedIndex = 0
        End If
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        tek = ListBox1.SelectedIndex
        tek2 = ListBox1.SelectedIndex + 1
        Me.Close()
    End Sub
    Private Sub ListBox1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles ListBox1.DoubleClick
        tek = ListBox1.SelectedIndex
        ' With the third item selected, tek is 2 and tek2 is 3.
        tek2 = ListBox1.SelectedIndex + 1
        Me.Close()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
    End Sub
End Class
