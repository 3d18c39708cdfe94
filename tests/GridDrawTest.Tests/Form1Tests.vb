''' <summary>
''' Tests Form1 both as the application starts it and after its button is clicked, reading the grid
''' through DataGridView members. The first test builds the form through the application's own
''' startup path, then checks the layout and the empty grid's columns, widths and row height. The
''' second test clicks the button twice and checks the bound columns, rows and values after each
''' click.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1WithItsButtonOverTheEmptyGrid()
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim appType As Type = GetType(GridDrawTest.Form1).Assembly.GetType("GridDrawTest.My.MyApplication")
        ' True lets Activator use the class's non-public constructor.
        Dim app As Object = Activator.CreateInstance(appType, True)
        ' OnCreateMainForm assigns MainForm, so it must run before that property is read.
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Using form As Form = CType(appType.GetProperty("MainForm", flags).GetValue(app), Form)
            Assert.IsType(Of GridDrawTest.Form1)(form)
            form.Show()
            Dim button As Control = form.Controls.Find("Button1", True)(0)
            Dim grid As DataGridView = CType(form.Controls.Find("C1FlexGrid1", True)(0), DataGridView)
            Assert.Equal("Fill Data", button.Text)
            ' The button's container must end above the grid's top edge.
            Assert.True(button.Parent.Bottom <= grid.Top)
            Assert.Equal(9, grid.Columns.Count)
            Assert.Equal(95, grid.Columns(0).Width)
            Assert.True(grid.RowHeadersVisible)
            Assert.Equal(19, grid.RowTemplate.Height)
        End Using
    End Sub

    <Fact>
    Public Sub FillDataShowsTheSame101RowsUnderAToFWithNoFixedColumnOnEveryClick()
        Using form As New GridDrawTest.Form1
            form.Show()
            Dim button As Button = CType(form.Controls.Find("Button1", True)(0), Button)
            Dim grid As DataGridView = CType(form.Controls.Find("C1FlexGrid1", True)(0), DataGridView)
            ' A second click checks that rebinding replaces the columns rather than adding more.
            For click As Integer = 1 To 2
                button.PerformClick()
                Assert.Equal({"A", "B", "C", "D", "E", "F"}, grid.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                ' This count holds only because AllowUserToAddRows is off, so no new-row
                ' placeholder is counted.
                Assert.Equal(101, grid.Rows.Count)
                Assert.All(grid.Rows.Cast(Of DataGridViewRow),
                           Sub(row) Assert.Equal({"AAAAAAA", "BBBBBB", "CCCCC", "DDDD", "EEE", "FF"}, row.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value))))
                Assert.False(grid.RowHeadersVisible)
            Next
        End Using
    End Sub
End Class
