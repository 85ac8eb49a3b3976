' Stand-in for Microsoft's ReportViewer control (Microsoft.Reporting.WinForms), which no registry
' here serves: only the members this program calls. It reads the RDLC file at ReportPath and shows
' the value of each textbox of the report body.

Public Enum ProcessingMode
    Local
End Enum

Public Class ReportParameter
    Public Sub New(name As String, value As String)
        Me.Name = name
        Me.Value = value
    End Sub

    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As String
End Class

Public Class LocalReport
    Private ReadOnly values As New Dictionary(Of String, String)

    Public Property ReportPath As String

    ''' <summary>Kept as set; once ReportPath is set it is ignored, as in the real control.</summary>
    Public Property ReportEmbeddedResource As String

    Public Sub SetParameters(parameter As ReportParameter)
        Dim definition = ReadDefinition()
        If Not definition.Descendants(definition.Name.Namespace + "ReportParameter").Any(Function(p) p.@Name = parameter.Name) Then
            Throw New ArgumentException("The report " & ReportPath & " declares no parameter named '" & parameter.Name & "'.")
        End If
        values(parameter.Name) = parameter.Value
    End Sub

    Friend Function ReadDefinition() As XElement
        Using file = System.IO.File.OpenRead(ReportPath)
            Return XDocument.Load(file).Root
        End Using
    End Function

    ''' <summary>Literal text stays as written; =Parameters!NAME.Value gives the value handed to SetParameters.</summary>
    Friend Function Evaluate(value As String) As String
        If Not value.StartsWith("=") Then Return value
        Dim match = Regex.Match(value, "^=Parameters!(\w+)\.Value$")
        If Not match.Success OrElse Not values.ContainsKey(match.Groups(1).Value) Then
            Throw New InvalidOperationException("This report viewer cannot evaluate " & value)
        End If
        Return values(match.Groups(1).Value)
    End Function
End Class

Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly Property LocalReport As New LocalReport
    Public Property ProcessingMode As ProcessingMode

    ''' <summary>Shows the value of each textbox of the report body, in the file's order, as a label.</summary>
    Public Sub RefreshReport()
        Controls.Clear()
        Dim definition = LocalReport.ReadDefinition()
        Dim ns = definition.Name.Namespace
        For Each textbox In definition.Element(ns + "Body").Descendants(ns + "Textbox")
            Dim text = String.Concat(textbox.Descendants(ns + "Value").Select(Function(v) LocalReport.Evaluate(v.Value)))
            Controls.Add(New Label With {.Text = text, .AutoSize = True, .Location = New Point(10, 10 + Controls.Count * 30)})
        Next
    End Sub
End Class
