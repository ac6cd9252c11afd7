' Stand-in for the report viewer control (Microsoft.Reporting.WinForms), which no package
' registry serves here. It is no renderer: it reads the RDLC that a program embeds, checks the
' parameters set against the ones the report defines, and shows the report's text boxes at
' their places with the parameter values put in.
Imports System.IO
Imports System.Reflection

Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportParameter
        Friend ReadOnly Name As String
        Friend ReadOnly Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Friend ReadOnly Values As New Dictionary(Of String, String)
        Private loaded As String
        Private report As XDocument

        ''' <summary>
        ''' The report named by ReportEmbeddedResource, read once from the assembly that embeds it.
        ''' </summary>
        Friend Function Definition() As XDocument
            If loaded = ReportEmbeddedResource AndAlso report IsNot Nothing Then Return report
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If asm.IsDynamic Then Continue For
                Dim s As Stream = asm.GetManifestResourceStream(ReportEmbeddedResource)
                If s IsNot Nothing Then
                    Using s
                        loaded = ReportEmbeddedResource
                        report = XDocument.Load(s)
                        Return report
                    End Using
                End If
            Next
            Throw New FileNotFoundException("Report not found: " & ReportEmbeddedResource)
        End Function

        Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
            Dim defined = Definition().Descendants().Where(Function(x) x.Name.LocalName = "ReportParameter").Select(Function(x) CStr(x.Attribute("Name"))).ToList()
            For Each p As ReportParameter In parameters
                If Not defined.Contains(p.Name) Then Throw New ArgumentException("The report defines no parameter named " & p.Name)
                Values(p.Name) = p.Value
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Private mode As DisplayMode

        Public Sub New()
            AutoScroll = True
            BackColor = Color.White
        End Sub

        ''' <summary>
        ''' Shows each text box of the report as a label, its =Parameters!name.Value filled in.
        ''' </summary>
        Public Sub RefreshReport()
            Controls.Clear()
            For Each box As XElement In LocalReport.Definition().Descendants().Where(Function(x) x.Name.LocalName = "Textbox")
                Dim text As String = String.Concat(box.Descendants().Where(Function(x) x.Name.LocalName = "Value").Select(Function(x) x.Value))
                If text.StartsWith("=Parameters!") Then
                    Dim name As String = text.Substring(12).Split("."c)(0)
                    text = If(LocalReport.Values.ContainsKey(name), LocalReport.Values(name), "")
                End If
                Controls.Add(New Label With {.Name = CStr(box.Attribute("Name")), .Text = text,
                    .Left = Pixels(box, "Left"), .Top = Pixels(box, "Top"), .Width = Pixels(box, "Width"), .Height = Pixels(box, "Height")})
            Next
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
            Me.mode = mode
        End Sub

        ''' <summary>
        ''' A size of the report (cm, mm, in or pt) in screen pixels.
        ''' </summary>
        Private Shared Function Pixels(ByVal box As XElement, ByVal name As String) As Integer
            Dim size As String = box.Elements().Where(Function(x) x.Name.LocalName = name).Select(Function(x) x.Value).FirstOrDefault()
            If size Is Nothing Then Return 0
            Dim number As Double = Val(size)
            Select Case size.Trim().Substring(size.Trim().Length - 2)
                Case "cm" : Return CInt(number * 96 / 2.54)
                Case "mm" : Return CInt(number * 96 / 25.4)
                Case "in" : Return CInt(number * 96)
                Case Else : Return CInt(number * 96 / 72)
            End Select
        End Function
    End Class
End Namespace
