''' <summary>
''' Clicking Button1 builds a six-column string table of identical rows and shows it in the grid
''' with no fixed columns.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FillData()
    End Sub

    Private Sub FillData()
        Dim oData As New DataTable
        With oData.Columns
            .Add("A", GetType(String))
            .Add("B", GetType(String))
            .Add("C", GetType(String))
            .Add("D", GetType(String))
            .Add("E", GetType(String))
            .Add("F", GetType(String))
        End With

        Dim i As Integer = 0
        ' The condition is inclusive, so i runs from 0 through 100 and 101 rows are added.
        While i <= 100
            oData.Rows.Add("AAAAAAA", "BBBBBB", "CCCCC", "DDDD", "EEE", "FF")
            i += 1
        End While

        C1FlexGrid1.DataSource = oData.DefaultView

        C1FlexGrid1.Cols.Fixed = 0
    End Sub
End Class
