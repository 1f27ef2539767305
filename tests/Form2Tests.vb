' Form2 as its caller uses it: set tek, show the form, read tek and tek2 after a double-click.
Public Class Form2Tests
    Private Shared Function TopicList(form As obuc1.Form2) As ListBox
        Return CType(form.Controls("ListBox1"), ListBox)
    End Function

    <Theory>
    <InlineData(3, 3)>
    <InlineData(-2, 0)>
    Public Sub OpensMaximizedWithTopicTekHighlighted(tek As Integer, highlighted As Integer)
        Using form As New obuc1.Form2()
            ' Once shown, Mono asks the window manager (none under Xvfb), so read the state at Load.
            Dim state As FormWindowState
            AddHandler form.Load, Sub() state = form.WindowState
            form.tek = tek
            form.Show()
            Assert.Equal(FormWindowState.Maximized, state)
            Dim list = TopicList(form)
            Assert.Equal(80, list.Items.Count)
            Assert.Equal(highlighted, list.SelectedIndex)
        End Using
    End Sub

    <Theory>
    <InlineData(5, 5, 6)>
    <InlineData(-1, -1, 0)>
    Public Sub DoubleClickSetsTekAndTek2AndCloses(highlight As Integer, tek As Integer, tek2 As Integer)
        Using form As New obuc1.Form2()
            form.Show()
            Dim list = TopicList(form)
            list.SelectedIndex = highlight
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
            Assert.Equal(tek, form.tek)
            Assert.Equal(tek2, form.tek2)
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
