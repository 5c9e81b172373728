' Stand-in for Crystal Reports, a report renderer that is not rebuilt here: only the members the
' program uses. The viewer shows the rows of the data set given to its report in a grid, so the
' answer sheet can be read.
Imports System.Collections.Generic
Imports System.Data

Namespace Global.CrystalDecisions.Shared
    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class
End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class Section
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Friend DataSource As DataSet

        ''' <summary>
        ''' Only stores the data set for the viewer stub to read, while Crystal Reports binds it to
        ''' the report's tables.
        ''' </summary>
        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
    End Class
End Namespace

Namespace Global.CrystalDecisions.ReportSource
    Public Interface ICachedReport
        Property IsCacheable As Boolean
        Property ShareDBLogonInfo As Boolean
        Property CacheTimeOut As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Friend ReadOnly Grid As New System.Windows.Forms.DataGridView
        Private m_ReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean

        Public Sub New()
            Grid.Dock = System.Windows.Forms.DockStyle.Fill
            Grid.ReadOnly = True
            Controls.Add(Grid)
        End Sub

        Public Property ReportSource As Object
            Get
                Return m_ReportSource
            End Get
            Set(ByVal value As Object)
                m_ReportSource = value
                Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, CrystalDecisions.CrystalReports.Engine.ReportDocument)
                ' Only the first table is shown, and only as it stands when ReportSource is set,
                ' whereas the real viewer renders the report's own layout rather than a grid of
                ' rows.
                If report IsNot Nothing AndAlso report.DataSource IsNot Nothing AndAlso report.DataSource.Tables.Count > 0 Then
                    Grid.DataSource = report.DataSource.Tables(0)
                Else
                    Grid.DataSource = Nothing
                End If
            End Set
        End Property
    End Class
End Namespace
