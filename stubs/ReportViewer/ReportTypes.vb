' Stand-in for Microsoft.Reporting.WinForms: the small value types that the callers use
' (ReportParameter, ReportDataSource and its collection, Warning, DisplayMode, ZoomMode).
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized

Namespace Microsoft.Reporting.WinForms

    ''' <summary>A named report parameter with its values (as strings).</summary>
    Public Class ReportParameter
        Private ReadOnly _values As New StringCollection()

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Sub New(name As String, value As String)
            Me.Name = name
            _values.Add(value)
        End Sub

        Public Property Name As String

        Public ReadOnly Property Values As StringCollection
            Get
                Return _values
            End Get
        End Property
    End Class

    ''' <summary>Data for one DataSet of the report: a DataTable, DataView, BindingSource or any
    ''' IEnumerable (or IListSource).</summary>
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

    ''' <summary>The data sources of a LocalReport (Add, Clear, Remove, indexer ...).</summary>
    Public NotInheritable Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)
    End Class

    ''' <summary>A rendering warning. This stand-in never produces any.</summary>
    Public NotInheritable Class Warning
        Public Property Code As String
        Public Property Message As String
    End Class

    Public Enum DisplayMode
        Normal = 0
        PrintLayout = 1
    End Enum

    Public Enum ZoomMode
        Percent = 0
        PageWidth = 1
        FullPage = 2
    End Enum

End Namespace
