' Stands in for the report viewer control (a report renderer, not rebuilt): it keeps the report
' definition, data sources and parameters that the program hands it, refuses a parameter that the
' embedded report does not declare, and shows each parameter's name and value, one a line.
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports System.Xml.Linq

Public Class ReportViewer
    Inherits Control

    Private _localReport As New LocalReport
    Private ReadOnly View As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Vertical}

    Public Sub New()
        Controls.Add(View)
    End Sub

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property LocalReport As LocalReport
        Get
            Return _localReport
        End Get
    End Property

    ''' <summary>Drops the report definition, its data sources and its parameters.</summary>
    Public Sub Reset()
        _localReport = New LocalReport
        View.Text = ""
    End Sub

    ''' <summary>
    ''' The real ReportViewer renders the report from its definition and data sources; this stub
    ''' only lists the parameters set so far as text and never reads DataSources.
    ''' </summary>
    Public Sub RefreshReport()
        View.Text = String.Join(Environment.NewLine, _localReport.Parameters.Select(Function(p) p.Name & ": " & String.Join(", ", p.Values)))
    End Sub
End Class

Public Class LocalReport
    Private _reportEmbeddedResource As String
    Private ResourceAssembly As Assembly
    Friend ReadOnly Parameters As New List(Of ReportParameter)

    Public Property DisplayName As String
    Public ReadOnly Property DataSources As New ReportDataSourceCollection

    ''' <summary>The report's resource name in the assembly whose code sets it.</summary>
    Public Property ReportEmbeddedResource As String
        Get
            Return _reportEmbeddedResource
        End Get
        <MethodImpl(MethodImplOptions.NoInlining)>
        Set(value As String)
            _reportEmbeddedResource = value
            ResourceAssembly = Assembly.GetCallingAssembly()
        End Set
    End Property

    Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
        Dim declared = DeclaredParameters()
        For Each p In parameters
            If Not declared.Contains(p.Name) Then
                Throw New ArgumentException("The report " & _reportEmbeddedResource & " declares no parameter " & p.Name & ".", "parameters")
            End If
            Me.Parameters.RemoveAll(Function(q) q.Name = p.Name)
            Me.Parameters.Add(p)
        Next
    End Sub

    ''' <summary>
    ''' Empty in this stub, where the real LocalReport.Refresh has the report processed again.
    ''' </summary>
    Public Sub Refresh()
    End Sub

    Private Function DeclaredParameters() As HashSet(Of String)
        If _reportEmbeddedResource Is Nothing Then Throw New InvalidOperationException("No report definition has been set.")
        Using stream = ResourceAssembly.GetManifestResourceStream(_reportEmbeddedResource)
            If stream Is Nothing Then Throw New InvalidOperationException("The report " & _reportEmbeddedResource & " is not embedded.")
            Return New HashSet(Of String)(XDocument.Load(stream).Descendants().
                Where(Function(e) e.Name.LocalName = "ReportParameter").Select(Function(e) CStr(e.Attribute("Name"))))
        End Using
    End Function
End Class

Public Class ReportDataSourceCollection
    Inherits ObjectModel.Collection(Of ReportDataSource)
End Class

Public Class ReportDataSource
    Public Sub New()
    End Sub

    Public Sub New(name As String, value As Object)
        Me.Name = name
        Me.Value = value
    End Sub

    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportParameter
    Public Sub New(name As String, value As String)
        Me.Name = name
        Values = New List(Of String) From {value}
    End Sub

    Public Property Name As String
    Public ReadOnly Property Values As List(Of String)
End Class
