' Stand-in for the Crystal Reports engine and viewer, a renderer that is not rebuilt here.
' Only the members the program calls. A ReportDocument keeps the file it was loaded from, its data
' connections and the values applied to its parameters; the CrystalReportViewer shows, once its
' ReportSource is set, the report file's name and each parameter's name and value as text.

Namespace Global.CrystalDecisions.Shared

    Public Class ParameterDiscreteValue
        Public Property Value As Object
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterDiscreteValue)
    End Class

    ''' <summary>A report's data connection; the stand-in reads no data through it.</summary>
    Public Class ConnectionInfo
        ''' <summary>
        ''' Both methods here discard their arguments, unlike Crystal Reports, which stores the
        ''' server, database and logon on the connection.
        ''' </summary>
        Public Sub SetConnection(ByVal server As String, ByVal database As String, ByVal integratedSecurity As Boolean)
        End Sub

        Public Sub SetLogon(ByVal user As String, ByVal password As String)
        End Sub
    End Class

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace Global.CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(1)
    End Class

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class CrystalReportsException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ParameterFieldDefinition
        Public ReadOnly Property Name As String
        Public ReadOnly Property CurrentValues As New CrystalDecisions.Shared.ParameterValues

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Sub ApplyCurrentValues(ByVal values As CrystalDecisions.Shared.ParameterValues)
            If values IsNot CurrentValues Then
                CurrentValues.Clear()
                CurrentValues.AddRange(values)
            End If
        End Sub
    End Class

    ''' <summary>The report's parameters in the order they were first named; the engine reads them from the .rpt file.</summary>
    Public Class ParameterFieldDefinitions
        Inherits List(Of ParameterFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ParameterFieldDefinition
            Get
                Dim field As ParameterFieldDefinition = Find(Function(f) f.Name = name)
                If field Is Nothing Then
                    field = New ParameterFieldDefinition(name)
                    Add(field)
                End If
                Return field
            End Get
        End Property
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    Public Class DataSourceConnections
        Inherits List(Of CrystalDecisions.Shared.ConnectionInfo)

        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As CrystalDecisions.Shared.ConnectionInfo
            Get
                While Count <= index
                    Add(New CrystalDecisions.Shared.ConnectionInfo)
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property FileName As String
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property DataSourceConnections As New DataSourceConnections

        ''' <summary>
        ''' This only records the path, whereas the real Load opens the .rpt file and throws when it
        ''' cannot.
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            _FileName = filename
        End Sub

        ''' <summary>
        ''' This is empty here, while the real Close releases the loaded report.
        ''' </summary>
        Public Sub Close()
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' This is a read-only text box that lists the report name and parameter values, where the real
    ''' viewer renders the report's pages.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.TextBox

        Private m_source As Object

        Public Sub New()
            Multiline = True
            Me.ReadOnly = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property DisplayStatusBar As Boolean
        Public Property SelectionFormula As String
        Public Property ShowGotoPageButton As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowTextSearchButton As Boolean
        Public Property ShowZoomButton As Boolean
        Public Property ViewTimeSelectionFormula As String

        Public Property ReportSource As Object
            Get
                Return m_source
            End Get
            Set(ByVal value As Object)
                m_source = value
                If value Is Nothing Then Text = "" : Return
                ' This casts to ReportDocument, so a file path string, which the real viewer
                ' accepts as a source, fails here.
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = value
                Dim lines As New List(Of String) From {"Report: " & IO.Path.GetFileName(report.FileName.Replace("\"c, "/"c))}
                For Each field In report.DataDefinition.ParameterFields
                    lines.Add(field.Name & " = " & String.Join(", ", field.CurrentValues.Select(Function(v) Convert.ToString(v.Value))))
                Next
                Text = String.Join(Environment.NewLine, lines)
            End Set
        End Property
    End Class

End Namespace
