' Lets the user pick item categories, load their items from XMXX into a grid, set one discount on
' every loaded item and write the discounts back. The form load fills the category checklist, and
' losing focus on that list stores the ticked names as a comma-joined string in LBInfo. The list
' button turns that string into a parameterised query whose result becomes DT, which the discount
' and save buttons both use. Discount changes stay in DT until Save sends one update per row.
Imports System.Windows.Forms

Public Class FrmXMZK
    'Member Part
    Dim MDB As Database
    'Grid Part
    Dim DV As DataView
    Dim DT As DataTable
    'Level Part
    Dim LBInfo As String


#Region "Tools Click"


    Private Sub _btnClose(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub _btnOpen(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOpen.Click
        clbLB.Visible = True
        clbLB.Focus()
    End Sub

    ''' <summary>
    ''' Lists the items of the categories ticked in clbLB with their discounts.
    ''' </summary>
    Private Sub _btnLB(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbLB.Click
        ' Appending "" turns a Nothing LBInfo into an empty string; Split then gives one empty
        ' element, so the query becomes "in (?)" bound to "".
        Dim lb() As String = Split(LBInfo & "", ",")
        ' One "?" per category, so "A,B" gives "in (?, ?)" with A and B bound in order.
        DT = MDB.PutInfo("Select 编号, 名称, 类别, 价格, 折扣 from XMXX where 类别 in (" & String.Join(", ", lb.Select(Function(x) "?")) & ") order by 类别, 编号", lb)
        DV = DT.DefaultView
        dgvInfo.DataSource = DV
    End Sub

    ''' <summary>
    ''' Changes only the in-memory rows shown in the grid; nothing reaches the database until Save.
    ''' </summary>
    Private Sub _btnZK(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbZK.Click
        Dim zk As Decimal
        If Not Decimal.TryParse(txtZK.Text, zk) Then
            MsgBox("请输入折扣，例如 0.85。", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If DT Is Nothing Then Exit Sub
        For Each row As DataRow In DT.Rows
            row("折扣") = zk
        Next
    End Sub

    Private Sub _btnSave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click
        If DT Is Nothing Then Exit Sub
        ' Commits any cell still being edited into DT, so a discount typed just before clicking
        ' Save is included.
        dgvInfo.EndEdit()
        pgbJD.Maximum = DT.Rows.Count
        pgbJD.Value = 0
        ' Every loaded row is written, whether its discount changed or not, keyed by 编号.
        For Each row As DataRow In DT.Rows
            MDB.Operate("Update XMXX set 折扣 = ? where 编号 = ?", row("折扣"), row("编号"))
            pgbJD.Value += 1
        Next
    End Sub

#End Region

#Region "窗体装入"

    ''' <summary>
    ''' Losing focus hides the category checklist, so clicking anywhere else dismisses the pop-up
    ''' without a close button; the ticked categories go into LBInfo and tbLB.
    ''' </summary>
    Private Sub _chk(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clbLB.LostFocus
        clbLB.Visible = False
        LBInfo = String.Join(",", clbLB.CheckedItems.Cast(Of String))
        tbLB.Text = LBInfo
    End Sub

    Private Sub _load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDB = New Database
        ' MDB is created here before any button can use it.
        For Each lb As DataRowView In MDB.Query("Select distinct 类别 from XMXX order by 类别")
            clbLB.Items.Add(lb("类别"))
        Next
    End Sub
#End Region

End Class
