' Stand-in for the Infragistics grid (UltraGrid) and label (UltraLabel), a commercial control suite
' that no registry serves. Only the types and members that frmMain uses: UltraGrid is a read-only
' DataGridView bound to the DataSource, which keeps selected the rows that a new DataSource still
' shows, UltraLabel a Label. Appearance settings are kept as plain values and not drawn.

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum GradientStyle
        None
        Vertical
    End Enum

    Public Enum Alpha
        [Default]
        Transparent
    End Enum

    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property ForeColor As Color
        Public Property BorderAlpha As Alpha
        Public Property ThemedElementAlpha As Alpha
        Public Property TextVAlignAsString As String
        Public ReadOnly Property FontData As New FontData
    End Class

End Namespace

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
        Public Property Appearance As Appearance
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinGrid

    Public Enum AutoFitStyle
        None
        ResizeAllColumns
    End Enum

    Public Enum AllowAddNew
        [Default]
        No
    End Enum

    Public Enum AllowColSizing
        [Default]
        Free
    End Enum

    Public Enum CellClickAction
        [Default]
        RowSelect
    End Enum

    Public Enum ColumnAutoSizeMode
        [Default]
        AllRowsInBand
    End Enum

    Public Enum RowSizing
        [Default]
        Fixed
    End Enum

    Public Enum SelectType
        [Default]
        None
        SingleAutoDrag
    End Enum

    Public Enum ScrollBounds
        [Default]
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        [Default]
        Immediate
    End Enum

    Public Enum TabNavigation
        [Default]
        NextControl
    End Enum

    Public Enum ViewStyle
        [Default]
        SingleBand
    End Enum

    Public Class UltraGridOverride
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowColSizing As AllowColSizing
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property CardAreaAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
        Public Property HeaderAppearance As Appearance
        Public Property RowAlternateAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property RowSizing As RowSizing
        Public Property SelectedRowAppearance As Appearance
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeRow As SelectType
    End Class

    Public Class GroupByBox
        Public Property Hidden As Boolean
    End Class

    Public Class ColScrollRegion
        Public Property Width As Integer
        Public Sub New(ByVal width As Integer)
            Me.Width = width
        End Sub
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public Property AutoFitStyle As AutoFitStyle
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public ReadOnly Property ColScrollRegions As New List(Of ColScrollRegion)
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public ReadOnly Property Override As New UltraGridOverride
    End Class

    Public Class ColumnHeader
        Private ReadOnly column As UltraGridColumn
        Public Property VisiblePosition As Integer
        Friend Sub New(ByVal column As UltraGridColumn)
            Me.column = column
        End Sub
        ' The caption is the on-screen header of the column.
        Public Property Caption As String
            Get
                Return column.HeaderText
            End Get
            Set(ByVal value As String)
                column.HeaderText = value
            End Set
        End Property
    End Class

    ' A band column is the grid's own column, bound to the data column of the same key.
    Public Class UltraGridColumn
        Inherits DataGridViewTextBoxColumn
        Public ReadOnly Property Header As ColumnHeader
        Public Sub New(ByVal key As String, ByVal index As Integer)
            Name = key
            DataPropertyName = key
            HeaderText = key
            Header = New ColumnHeader(Me)
        End Sub
        Public Property DataType As Type
            Get
                Return ValueType
            End Get
            Set(ByVal value As Type)
                ValueType = value
            End Set
        End Property
        Public Property Hidden As Boolean
            Get
                Return Not Visible
            End Get
            Set(ByVal value As Boolean)
                Visible = Not value
            End Set
        End Property
    End Class

    Public Class ColumnsCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, UltraGridColumn)
        Protected Overrides Function GetKeyForItem(ByVal item As UltraGridColumn) As String
            Return item.Name
        End Function
        Public Sub AddRange(ByVal columns As Object())
            For Each c As UltraGridColumn In columns
                Add(c)
            Next
        End Sub
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Columns As New ColumnsCollection
        ''' <summary>
        ''' The key and parent index are ignored, so a band here has no key, unlike Infragistics,
        ''' where each band carries the key it was made with.
        ''' </summary>
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
        End Sub
    End Class

    Public Class UltraGridCell
        Public ReadOnly Property Text As String
        Friend Sub New(ByVal text As String)
            Me.Text = text
        End Sub
    End Class

    Public Class UltraGridRow
        Private ReadOnly row As DataGridViewRow
        Friend Sub New(ByVal row As DataGridViewRow)
            Me.row = row
        End Sub
        Public ReadOnly Property Cells(ByVal key As String) As UltraGridCell
            Get
                ' The text is the cell value turned into a string, with no column format applied,
                ' unlike the real cell's Text, which is the text the cell displays.
                Return New UltraGridCell(Convert.ToString(row.Cells(key).Value))
            End Get
        End Property
    End Class

    ' The grid's rows or its selected rows.
    Public Class RowsCollection
        Private ReadOnly rows As IList
        Public ReadOnly Property Band As UltraGridBand
        Friend Sub New(ByVal rows As IList, ByVal band As UltraGridBand)
            Me.rows = rows
            Me.Band = band
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridRow
            Get
                Return New UltraGridRow(CType(rows(index), DataGridViewRow))
            End Get
        End Property
    End Class

    Public Class Selected
        Public ReadOnly Property Rows As RowsCollection
        Friend Sub New(ByVal rows As RowsCollection)
            Me.Rows = rows
        End Sub
    End Class

    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs
    End Class

    Public Class UltraGrid
        Inherits DataGridView

        Private updating As Integer
        Private binding As Boolean
        ' The DataRows behind the rows selected by the user or the program, not by the grid itself.
        Private chosen As New List(Of DataRow)

        Public ReadOnly Property DisplayLayout As New UltraGridLayout

        Public Event AfterSelectChange(ByVal sender As Object, ByVal e As AfterSelectChangeEventArgs)

        Private ReadOnly Property Band As UltraGridBand
            Get
                ' Only the first band is ever shown; the real UltraGrid also shows further bands
                ' as child rows, which this stub never does.
                Return DisplayLayout.BandsSerializer(0)
            End Get
        End Property

        Public Shadows ReadOnly Property Rows As RowsCollection
            Get
                Return New RowsCollection(MyBase.Rows, Band)
            End Get
        End Property

        Public ReadOnly Property Selected As Selected
            Get
                Return New Selected(New RowsCollection(SelectedRows, Band))
            End Get
        End Property

        ' Takes the designer's layout into effect and shows the rows of the data source.
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(ByVal value As Object)
                Dim o As UltraGridOverride = DisplayLayout.Override
                ' The layout and override settings below take effect only when DataSource is
                ' assigned or DataBind is called, and band columns are copied into the view only
                ' on the first assignment; in Infragistics, DisplayLayout changes apply to the
                ' grid at once.
                If Columns.Count = 0 Then
                    AutoGenerateColumns = False
                    Columns.AddRange(Band.Columns.OrderBy(Function(c) c.Header.VisiblePosition).ToArray())
                End If
                AllowUserToAddRows = (o.AllowAddNew <> AllowAddNew.No)
                AllowUserToDeleteRows = (o.AllowDelete <> DefaultableBoolean.False)
                [ReadOnly] = (o.AllowUpdate = DefaultableBoolean.False)
                RowHeadersVisible = (o.RowSelectors <> DefaultableBoolean.False)
                MultiSelect = (o.SelectTypeRow <> SelectType.SingleAutoDrag)
                If o.CellClickAction = CellClickAction.RowSelect Then SelectionMode = DataGridViewSelectionMode.FullRowSelect
                If DisplayLayout.AutoFitStyle = AutoFitStyle.ResizeAllColumns Then AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                binding = True
                MyBase.DataSource = value
                ClearSelection()
                ' The chosen rows that the new data still shows stay selected.
                For Each r As DataGridViewRow In MyBase.Rows
                    Dim v = TryCast(r.DataBoundItem, DataRowView)
                    If v IsNot Nothing AndAlso chosen.Contains(v.Row) Then r.Selected = True
                Next
                chosen = SelectedDataRows()
                binding = False
            End Set
        End Property

        Private Function SelectedDataRows() As List(Of DataRow)
            Return SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) r.DataBoundItem).OfType(Of DataRowView)().Select(Function(v) v.Row).ToList()
        End Function

        Public Sub DataBind()
            DataSource = MyBase.DataSource
        End Sub

        Public Sub BeginUpdate()
            updating += 1
        End Sub

        Public Sub EndUpdate()
            updating -= 1
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If updating = 0 Then MyBase.OnPaint(e)
        End Sub

        Protected Overrides Sub OnSelectionChanged(ByVal e As EventArgs)
            MyBase.OnSelectionChanged(e)
            If binding Then Exit Sub
            ' A row that the grid selects by itself, when the data changes between BeginUpdate and
            ' EndUpdate, is not chosen.
            If updating = 0 Then chosen = SelectedDataRows()
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
        End Sub

    End Class

End Namespace
