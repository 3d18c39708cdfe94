' Stand-in for the grid control C1.Win.C1FlexGrid.C1FlexGrid, which no registry serves.
' It holds only the members that GridDrawTest calls, and hands the binding, drawing and
' scrolling on to Windows Forms' own DataGridView.
Public Class C1FlexGrid
    Inherits System.Windows.Forms.DataGridView

    Private defaultWidth As Integer

    Public Shadows ReadOnly Property Rows As New RowCollection(Me)
    Public ReadOnly Property Cols As New ColumnCollection(Me)

    Public Sub New()
        AllowUserToAddRows = False
    End Sub

    ' "count,fixed,,,,width,Columns:": the empty grid's columns, of which the first fixed ones
    ' draw as the row header.
    Public WriteOnly Property ColumnInfo As String
        Set(value As String)
            Dim parts() As String = value.Split(","c)
            defaultWidth = CInt(parts(5))
            Cols.Fixed = CInt(parts(1))
            ColumnCount = CInt(parts(0)) - CInt(parts(1))
        End Set
    End Property

    ' Binds the data in place of the empty columns; the fixed column stays.
    Public Shadows WriteOnly Property DataSource As Object
        Set(value As Object)
            Columns.Clear()
            MyBase.DataSource = value
        End Set
    End Property

    Protected Overrides Sub OnColumnAdded(e As System.Windows.Forms.DataGridViewColumnEventArgs)
        e.Column.Width = defaultWidth
        MyBase.OnColumnAdded(e)
    End Sub

    Public Class RowCollection
        Private ReadOnly grid As C1FlexGrid

        Friend Sub New(grid As C1FlexGrid)
            Me.grid = grid
        End Sub

        Public WriteOnly Property DefaultSize As Integer
            Set(value As Integer)
                grid.RowTemplate.Height = value
            End Set
        End Property
    End Class

    Public Class ColumnCollection
        Private ReadOnly grid As C1FlexGrid

        Friend Sub New(grid As C1FlexGrid)
            Me.grid = grid
        End Sub

        ' The fixed columns draw as the row header; none hides it.
        Public WriteOnly Property Fixed As Integer
            Set(value As Integer)
                grid.RowHeadersVisible = value > 0
            End Set
        End Property
    End Class
End Class
