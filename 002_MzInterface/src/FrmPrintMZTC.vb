' Fills the local report in ReportViewer1 with one settlement record when the form loads. The
' record key comes from Database.strZYH, and the institution code and title come from fields on
' FrmMZTC, so those values must be set before this form opens. Most report parameters copy a
' column of the first matching row. The report is refreshed and switched to print layout whether
' or not a row was found.
Imports Microsoft.Reporting.WinForms

Public Class FrmPrintMZTC
    ''' <summary>
    ''' Any exception is caught below and shown as a message box, so the form still opens. Such an
    ''' exception could come from the query, a missing column or a parameter name the report does
    ''' not define.
    ''' </summary>
    Private Sub FrmPrintMZTC_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Dim myDB As New Database
            Dim myDV As DataView

            ' Single quotes in the key are doubled so the value stays inside the SQL literal; for
            ' example a'b becomes 'a''b'. Only rows whose zt equals '0' are selected.
            myDV = myDB.RunSelectSQL("SELECT * FROM [mz_mztc] WHERE lsh='" & Replace(Database.strZYH, "'", "''") & "' AND zt='0'")
            ' With no matching row, no parameters are set. When several rows match, only the first
            ' row, myDV(0), supplies values.
            If myDV.Count > 0 Then
                Dim arReportParameter As Microsoft.Reporting.WinForms.ReportParameter
                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("yljgbh", FrmMZTC.strYLJGBM)
                ' Each parameter is sent in its own SetParameters call, and its name must match a
                ' parameter defined in the report. ToString turns a DBNull column into an empty
                ' string.
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("yljgmc", FrmMZTC.strBT)
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("xm", myDV(0)("xm").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("sfzh", myDV(0)("sfzh").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("grbh", myDV(0)("grbh").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("jzrq", myDV(0)("jzrq").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                ' The report parameter name differs from its source column here: bnje takes the
                ' bnbx column.
                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("bnje", myDV(0)("bnbx").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                ' Likewise, bcfd is filled from the fdx column.
                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("bcfd", myDV(0)("fdx").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("bcfy", myDV(0)("bcfy").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("tcw", myDV(0)("tcw").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ylzf", myDV(0)("ylzf").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("tcje", myDV(0)("tcje").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ybx", myDV(0)("ybx").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("ybzlf", myDV(0)("ybzlf").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("zlfbx", myDV(0)("zlfbx").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("zfy", myDV(0)("zfy").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("tcbx", myDV(0)("tcbx").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})

                arReportParameter = New Microsoft.Reporting.WinForms.ReportParameter("zfze", myDV(0)("zfze").ToString())
                Me.ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {arReportParameter})
            End If
            ' This runs even when no row matched, so the report then renders without any of the
            ' record's values.
            Me.ReportViewer1.RefreshReport()
            ' Print layout shows the report as paged output rather than in the interactive view.
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
