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

#End Region

#Region "窗体装入"

    ''' <summary>
    ''' Losing focus hides the category checklist, so clicking anywhere else dismisses the pop-up
    ''' without a close button.
    ''' </summary>
    Private Sub _chk(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clbLB.LostFocus
        clbLB.Visible = False
    End Sub
#End Region
End Class
