Imports MySqlConnector

''' <summary>
''' The data access of both parts: every screen and the slip query the database named by the
''' ConnectionString setting. Values that new SQL passes stand as ? in it, in the order given.
''' </summary>
Public Class Database
    ''' <summary>
    ''' The visit number whose slip FrmPrintMZTC prints.
    ''' </summary>
    Public Shared strZYH As String

    Public Function Query(ByVal SQL As String, ByVal ParamArray Values() As Object) As DataView
        Return PutInfo(SQL, Values).DefaultView
    End Function

    ''' <summary>
    ''' The same query as Query, under the name FrmPrintMZTC calls.
    ''' </summary>
    Public Function RunSelectSQL(ByVal SQL As String, ByVal ParamArray Values() As Object) As DataView
        Return Query(SQL, Values)
    End Function

    Public Function PutInfo(ByVal SQL As String, ByVal ParamArray Values() As Object) As DataTable
        Dim dt As New DataTable
        Using cn As New MySqlConnection(My.MySettings.Default.ConnectionString)
            Using da As New MySqlDataAdapter(Command(SQL, cn, Values))
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' A tree node tagged Tag whose Text joins the fields of the query's first row, so a D02 row
    ''' gives its 科目号, 部门 and 岗位 one after another.
    ''' </summary>
    Public Function PutInfo(ByVal SQL As String, ByVal Tag As String) As TreeNode
        Dim node As New TreeNode
        Dim dt As DataTable = PutInfo(SQL, New Object() {})
        node.Tag = Tag
        If dt.Rows.Count > 0 Then node.Text = String.Concat(dt.Rows(0).ItemArray)
        Return node
    End Function

    ''' <summary>
    ''' Runs an insert, update or delete and returns the number of rows it touched.
    ''' </summary>
    Public Function Operate(ByVal SQL As String, ByVal ParamArray Values() As Object) As Integer
        Using cn As New MySqlConnection(My.MySettings.Default.ConnectionString)
            cn.Open()
            Return Command(SQL, cn, Values).ExecuteNonQuery()
        End Using
    End Function

    Private Shared Function Command(ByVal SQL As String, ByVal cn As MySqlConnection, ByVal Values() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(SQL, cn)
        For Each v As Object In Values
            cmd.Parameters.Add(New MySqlParameter With {.Value = v})
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Hands Excel the grid's visible column headers in row 1 and its cells below, then shows it.
    ''' </summary>
    Public Shared Sub DcExcel(ByVal dgv As DataGridView)
        Dim xlApp As Object = CreateObject("Excel.Application")
        Dim xlBook As Object = xlApp.Workbooks.Add()
        Dim xlSheet As Object = xlBook.Worksheets(1)
        Dim c As Integer = 0
        For Each col As DataGridViewColumn In dgv.Columns
            If col.Visible Then
                c += 1
                xlSheet.Cells(1, c) = col.HeaderText
                For r As Integer = 0 To dgv.Rows.Count - 1
                    If Not dgv.Rows(r).IsNewRow Then xlSheet.Cells(r + 2, c) = dgv.Rows(r).Cells(col.Index).Value
                Next
            End If
        Next
        xlApp.Visible = True
    End Sub
End Class
