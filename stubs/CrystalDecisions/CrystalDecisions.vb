' Stand-in for Crystal Reports (CrystalDecisions.*): a report keeps its DataSet, the viewer shows its tables in grids.
Namespace CrystalDecisions
    ' Import-only namespaces in the program need one public type each.
    Public Enum ViewerPart
        Title
        Tables
    End Enum
End Namespace

Namespace CrystalDecisions.[Shared]
    Public Enum ReportBorderStyle
        None
        FixedSingle
    End Enum
End Namespace

Namespace CrystalDecisions.ReportSource
    Public Enum ReportSourceKind
        ReportDocument
    End Enum
End Namespace

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property DataSource As DataSet

        Public ReadOnly Property Name As String
            Get
                Return Me.GetType().Name
            End Get
        End Property

        Public Sub SetDataSource(ds As DataSet)
            _DataSource = ds
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly lblTitle As New Label With {.Dock = DockStyle.Top, .Height = 24}
        Private ReadOnly tabTables As New TabControl With {.Dock = DockStyle.Fill}
        Private _ReportSource As Object

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowGroupTreeButton As Boolean
        Public Property ShowRefreshButton As Boolean
        Public Property ShowTextSearchButton As Boolean

        Public Sub New()
            Controls.Add(tabTables)
            Controls.Add(lblTitle)
        End Sub

        Public Property ReportSource As Object
            Get
                Return _ReportSource
            End Get
            Set(value As Object)
                _ReportSource = value
                lblTitle.Text = ""
                tabTables.TabPages.Clear()
                Dim report = TryCast(value, CrystalReports.Engine.ReportDocument)
                If report Is Nothing Then Return
                lblTitle.Text = report.Name
                ' Show does nothing to a viewer window that is already open, so a new report brings it to the front.
                If FindForm() IsNot Nothing AndAlso FindForm().Visible Then FindForm().Activate()
                If report.DataSource Is Nothing Then Return
                For Each table As DataTable In report.DataSource.Tables
                    Dim page As New TabPage(table.TableName) With {.Name = table.TableName}
                    Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AutoGenerateColumns = False}
                    ' A column for each of the table's; pictures (the items' barcodes), which Mono's own columns leave out, as images.
                    For Each column As DataColumn In table.Columns
                        Dim gridColumn As DataGridViewColumn = New DataGridViewTextBoxColumn
                        If column.DataType Is GetType(Byte()) Then
                            gridColumn = New DataGridViewImageColumn With {.Width = 160, .ImageLayout = DataGridViewImageCellLayout.Zoom}
                            grid.RowTemplate.Height = 60
                        End If
                        gridColumn.Name = column.ColumnName
                        gridColumn.DataPropertyName = column.ColumnName
                        grid.Columns.Add(gridColumn)
                    Next
                    ' An item without a barcode (NULL) shows an empty cell (Mono's image cell cannot format DBNull).
                    AddHandler grid.CellFormatting, Sub(sender, e) If IsDBNull(e.Value) AndAlso TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then e.Value = Nothing : e.FormattingApplied = True
                    grid.BindingContext = New BindingContext()
                    grid.DataSource = table
                    page.Controls.Add(grid)
                    tabTables.TabPages.Add(page)
                Next
            End Set
        End Property

        ' No printer here: printing is a plain stand-in that does nothing.
        Public Sub PrintReport()
        End Sub
    End Class
End Namespace
