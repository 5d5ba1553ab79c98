' Stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), which the package
' registry here does not serve. It renders nothing: RefreshReport shows, as plain text, the
' parameters and the rows of each data source of the local report.
Imports System.ComponentModel
Imports System.Reflection

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Enum ZoomMode
    FullPage
    PageWidth
    Percent
End Enum

Public Class ReportParameter
    Public Name As String
    Public Value As String

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class ReportDataSource
    Public Name As String
    Public Value As Object
End Class

Public Class LocalReport
    Public ReadOnly DataSources As New List(Of ReportDataSource)
    Friend Fijados As New List(Of ReportParameter)
    Private recurso As String
    Private ensamblado As Assembly

    ''' <summary>The name of the report definition, read from the assembly that sets it.</summary>
    Public Property ReportEmbeddedResource() As String
        Get
            Return recurso
        End Get
        <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
        Set(ByVal value As String)
            recurso = value
            ensamblado = Assembly.GetCallingAssembly()
        End Set
    End Property

    ''' <summary>The report definition, or Nothing when it can't be found.</summary>
    Friend Function Definicion() As Xml.XmlDocument
        If ensamblado Is Nothing OrElse recurso Is Nothing Then Return Nothing
        Dim flujo As IO.Stream = ensamblado.GetManifestResourceStream(recurso)
        If flujo Is Nothing Then Return Nothing
        Dim doc As New Xml.XmlDocument
        doc.Load(flujo)
        Return doc
    End Function

    ''' <summary>Throws for a parameter that the report definition does not declare.</summary>
    Public Sub SetParameters(ByVal parametros As IEnumerable(Of ReportParameter))
        Dim doc As Xml.XmlDocument = Definicion()
        For Each parametro As ReportParameter In parametros
            If doc Is Nothing OrElse doc.SelectSingleNode("//*[local-name()='ReportParameter'][@Name='" & parametro.Name & "']") Is Nothing Then
                Throw New ArgumentException("The report parameter '" & parametro.Name & "' is not declared in the report definition.")
            End If
            Fijados.Add(parametro)
        Next
    End Sub
End Class

Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly LocalReport As New LocalReport
    ''' <summary>
    ''' Plain fields that nothing in this stub reads, so setting them changes nothing, unlike the
    ''' real control, where zoom mode and percent rescale the rendered report.
    ''' </summary>
    Public ZoomMode As ZoomMode
    Public ZoomPercent As Integer
    Private texto As New TextBox With {.Multiline = True, .ReadOnly = True, .TabStop = False, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill}

    Public Sub New()
        Controls.Add(texto)
    End Sub

    ''' <summary>
    ''' The body is empty, so the mode is ignored here, unlike the real ReportViewer, which switches
    ''' between normal view and print layout.
    ''' </summary>
    Public Sub SetDisplayMode(ByVal modo As DisplayMode)
    End Sub

    Public Sub RefreshReport()
        If LocalReport.Definicion() Is Nothing Then
            texto.Text = "The report definition '" & LocalReport.ReportEmbeddedResource & "' could not be found."
            Return
        End If
        Dim lineas As New List(Of String)
        For Each parametro As ReportParameter In LocalReport.Fijados
            lineas.Add(parametro.Name & ": " & parametro.Value)
        Next
        For Each origen As ReportDataSource In LocalReport.DataSources
            lineas.Add("")
            lineas.Add(origen.Name)
            For Each fila As Object In CType(origen.Value, Collections.IEnumerable)
                Dim campos As New List(Of String)
                For Each campo As PropertyDescriptor In TypeDescriptor.GetProperties(fila)
                    Dim valor As Object = campo.GetValue(fila)
                    If TypeOf valor Is Byte() Then valor = CType(valor, Byte()).Length & " bytes"
                    campos.Add(campo.Name & "=" & Convert.ToString(valor))
                Next
                lineas.Add(String.Join(" | ", campos))
            Next
        Next
        texto.Text = String.Join(Environment.NewLine, lineas)
    End Sub
End Class
