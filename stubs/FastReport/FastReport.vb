' Stand-in for the FastReport .NET reporting library (not served here), compiled into
' REGISTR.vbproj. Only the members the forms use. A report is a .frx template (XML): Show opens a
' plain window with its text objects filled, each [Parameter] replaced by its value, and each data
' band listed once per row of the data source registered under its DataSource name
' ([name.COLUMN] replaced by the row's value). Design shows the same window.
Imports System.Text.RegularExpressions

Namespace Global.FastReport

    <Flags()> Public Enum PreviewButtons
        Print = 1
        Open = 2
        Save = 4
        Find = 16
        Zoom = 32
        PageSetup = 128
        Navigator = 1024
        Close = 2048
    End Enum

    Public Enum Language
        Vb
    End Enum

    Public Class ReportSettings
        Public Property DefaultLanguage As Language
    End Class

    Public Class PreviewSettings
        Public Property Buttons As PreviewButtons
        Public Property Icon As System.Drawing.Icon
        Public Property Text As String
    End Class

    ''' <summary>
    ''' This stub only stores these settings and Report never reads them, so buttons, icons and
    ''' e-mail values change nothing. In FastReport this component applies them to the reports it
    ''' previews.
    ''' </summary>
    Public Class EnvironmentSettings
        Inherits System.ComponentModel.Component
        Public Property DesignerSettings As New Design.DesignerSettings
        Public Property EmailSettings As New Export.Email.EmailSettings
        Public Property PreviewSettings As New PreviewSettings
        Public Property ReportSettings As New ReportSettings
    End Class

    Public Class Report
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' ReportResourceString is never read here, so calling Show before Load throws
        ''' NullReferenceException. In FastReport, setting that string loads the report from it.
        ''' </summary>
        Private template As XDocument
        Private ReadOnly parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly data As New Dictionary(Of String, DataView)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The template embedded by the form designer; Load replaces it.</summary>
        Public Property ReportResourceString As String

        Public Sub Load(ByVal fileName As String)
            template = XDocument.Load(fileName.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            parameters(name) = value
        End Sub

        Public Sub RegisterData(ByVal view As DataView, ByVal name As String)
            data(name) = view
        End Sub

        Public Sub RegisterData(ByVal table As DataTable, ByVal name As String)
            data(name) = table.DefaultView
        End Sub

        ''' <summary>Each table of the DataSet, under the name "name.TableName".</summary>
        Public Sub RegisterData(ByVal dataSet As DataSet, ByVal name As String)
            For Each table As DataTable In dataSet.Tables
                data(name & "." & table.TableName) = table.DefaultView
            Next
        End Sub

        Public Sub Show()
            Preview(template.Root.Attribute("ReportName")?.Value)
        End Sub

        Public Sub Design()
            Preview("Дизайнер отчета")
        End Sub

        ''' <summary>The template's text, filled with the parameters and the registered rows.</summary>
        Private Function Fill() As String
            Dim text As New Text.StringBuilder
            For Each band In template.Descendants().Where(Function(e) e.Elements("TextObject").Any())
                Dim source = band.Attribute("DataSource")?.Value
                Dim lines = band.Elements("TextObject").Select(Function(t) t.Attribute("Text")?.Value)
                If source Is Nothing Then
                    text.AppendLine(String.Join(" ", lines.Select(Function(l) Replace(l, Nothing, Nothing))))
                ElseIf data.ContainsKey(source) Then
                    For Each row As DataRowView In data(source)
                        text.AppendLine(String.Join(" ", lines.Select(Function(l) Replace(l, source, row))))
                    Next
                End If
            Next
            Return text.ToString()
        End Function

        Private Function Replace(ByVal line As String, ByVal source As String, ByVal row As DataRowView) As String
            Return Regex.Replace(line, "\[([^\[\]]+)\]",
                Function(m)
                    Dim name = m.Groups(1).Value
                    If source IsNot Nothing AndAlso name.StartsWith(source & ".", StringComparison.OrdinalIgnoreCase) Then
                        Return Convert.ToString(row(name.Substring(source.Length + 1)))
                    End If
                    Return If(parameters.ContainsKey(name), Convert.ToString(parameters(name)), "")
                End Function)
        End Function

        Private Sub Preview(ByVal caption As String)
            Using window As New Form, box As New TextBox
                box.Multiline = True
                box.ReadOnly = True
                box.ScrollBars = ScrollBars.Both
                box.Dock = DockStyle.Fill
                box.Text = Fill()
                window.Text = caption
                window.Name = "Preview"
                window.ClientSize = New Drawing.Size(800, 600)
                window.Controls.Add(box)
                window.ShowDialog()
            End Using
        End Sub
    End Class
End Namespace

Namespace Global.FastReport.Design
    Public Class DesignerSettings
        Public Property DefaultFont As System.Drawing.Font
        Public Property Icon As System.Drawing.Icon
    End Class
End Namespace

Namespace Global.FastReport.Export.Email
    Public Class EmailSettings
        Public Property Address As String
        Public Property Host As String
        Public Property MessageTemplate As String
        Public Property Name As String
        Public Property Password As String
        Public Property UserName As String
    End Class
End Namespace
