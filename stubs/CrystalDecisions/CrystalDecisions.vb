' Stand-in for SAP Crystal Reports for Visual Studio (CrystalDecisions.*), which can't be had here.
' It is a renderer, so a plain one: a report holds the text objects and parameters its class
' declares (the .rpt layouts are not to be had) and the DataSet it is given; the viewer shows the
' texts, the parameter values and, in a read-only grid each, the rows of every table that holds
' rows.
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Inherits Component

        Private ReadOnly _definition As New ReportDefinition
        Friend ReadOnly Parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend Data As DataSet

        Public Event InitReport As EventHandler
        Friend Event Changed As EventHandler

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        ' A report class declares its layout's text objects and parameters.
        Protected Sub DeclareText(ParamArray names() As String)
            For Each n In names
                _definition.ReportObjects.Add(New TextObject(n, Me))
            Next
        End Sub

        Protected Sub DeclareParameter(ParamArray names() As String)
            For Each n In names
                Parameters.Add(n, Nothing)
            Next
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            Data = dataSet
            RaiseEvent InitReport(Me, EventArgs.Empty)
            OnChanged()
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            If Not Parameters.ContainsKey(name) Then Throw New ArgumentException("Invalid parameter field name: " & name)
            Parameters(name) = value
            OnChanged()
        End Sub

        ''' <summary>
        ''' Close here only drops the DataSet and redraws any viewer showing the report, while its
        ''' text objects and parameter values stay set. In Crystal Reports, Close unloads the report
        ''' document and frees its resources.
        ''' </summary>
        Public Sub Close()
            Data = Nothing
            OnChanged()
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class ReportDefinition
        Private ReadOnly _objects As New ReportObjects

        Public ReadOnly Property ReportObjects As ReportObjects
            Get
                Return _objects
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Inherits List(Of ReportObject)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Dim o = Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                If o Is Nothing Then Throw New IndexOutOfRangeException("Invalid report object name: " & name)
                Return o
            End Get
        End Property
    End Class

    Public Class ReportObject
        Public ReadOnly Property Name As String
        Friend ReadOnly Report As ReportDocument

        Friend Sub New(ByVal name As String, ByVal report As ReportDocument)
            Me.Name = name
            Me.Report = report
        End Sub
    End Class

    Public Class TextObject
        Inherits ReportObject

        Private _text As String = ""

        Friend Sub New(ByVal name As String, ByVal report As ReportDocument)
            MyBase.New(name, report)
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                Report.OnChanged()
            End Set
        End Property
    End Class
End Namespace

Namespace CrystalDecisions.Shared
    ' Named only as the type whose assembly holds the report toolbox bitmap.
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public NotInheritable Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromMinutes(10)
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private _source As Object
        Private ReadOnly _texts As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Private ReadOnly _tables As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}

        Public Sub New()
            Controls.Add(_tables)
            Controls.Add(_texts)
        End Sub

        ''' <summary>
        ''' ActiveViewIndex is only stored here and changes nothing that is shown. In the Crystal
        ''' Reports viewer it selects which view tab is active.
        ''' </summary>
        Public Property ActiveViewIndex As Integer

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                Dim old = TryCast(_source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If old IsNot Nothing Then RemoveHandler old.Changed, AddressOf Render
                _source = value
                Dim report = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                If report IsNot Nothing Then AddHandler report.Changed, AddressOf Render
                Render(Me, EventArgs.Empty)
            End Set
        End Property

        ' The report's text objects and parameter values, then a grid per table with rows.
        Private Sub Render(ByVal sender As Object, ByVal e As EventArgs)
            If IsDisposed Then Return
            Dim report = TryCast(_source, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            _tables.Controls.Clear()
            If report Is Nothing Then
                _texts.Text = ""
                Return
            End If
            Dim lines As New List(Of String)
            For Each o In report.ReportDefinition.ReportObjects.OfType(Of CrystalDecisions.CrystalReports.Engine.TextObject)()
                lines.Add(o.Text)
            Next
            For Each p In report.Parameters
                lines.Add(p.Key & " = " & Convert.ToString(p.Value))
            Next
            _texts.Text = String.Join(Environment.NewLine, lines)
            If report.Data Is Nothing Then Return
            For Each t As DataTable In report.Data.Tables
                If t.Rows.Count > 0 Then
                    _tables.Controls.Add(New DataGridView With {.Name = t.TableName, .DataSource = t, .ReadOnly = True,
                        .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .Width = Math.Max(400, Width - 30), .Height = 300})
                End If
            Next
        End Sub
    End Class
End Namespace
