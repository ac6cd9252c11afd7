''' <summary>
''' Drives the screens as a user would: shows them, answers their message boxes and finds the
''' windows they open.
''' </summary>
Module Screen
    Public ReadOnly Db As New Database

    Public Function Open(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Runs action, answering the first message box it shows with reply; returns the box's text,
    ''' or Nothing when none was shown.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal reply As DialogResult = DialogResult.OK) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           timer.Stop()
                                           text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                                           box.DialogResult = reply
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function

    ''' <summary>
    ''' The cells of the window the Excel stand-in shows, row by row, then closes it.
    ''' </summary>
    Public Function ExcelCells() As List(Of String())
        Dim window As Form = Application.OpenForms.Cast(Of Form).Last(Function(f) f.Text = "Excel")
        Dim grid As DataGridView = window.Controls("dgvCells")
        Dim cells = grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value & "")).ToArray()).ToList()
        window.Close()
        Return cells
    End Function

    ''' <summary>
    ''' The grid's values in one column, sorted.
    ''' </summary>
    Public Function Names(ByVal grid As DataGridView, Optional ByVal column As String = "姓名") As String()
        Return Sorted(grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(column).Value & "")).ToArray())
    End Function

    Public Function Sorted(ByVal values() As String) As String()
        Return values.OrderBy(Function(v) v, StringComparer.Ordinal).ToArray()
    End Function
End Module
