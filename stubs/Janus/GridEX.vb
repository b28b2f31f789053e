' Stand-in for the Janus control suite (Janus.Windows.GridEX): GridEX is a DataGridView that shows
' its DataSource's columns and rows as its Allow* properties and its layout say. A layout string
' holds a line a column, in display order: key;caption;width;visible. Columns it leaves out are hidden.
Imports System.ComponentModel

Namespace Janus.Windows.GridEX

    Public Enum InheritableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum BoundMode
        Bound
    End Enum

    Public Enum FilterMode
        Automatic
    End Enum

    Public Enum FilterRowButtonStyle
        ConditionOperatorDropDown
    End Enum

    Public Enum VisualStyle
        Office2007
    End Enum

    Public Class GridEXLayout
        Public Property DataSource As Object
        Public Property IsCurrentLayout As Boolean
        Public Property Key As String
        Public Property LayoutString As String
    End Class

    Public Class GridEXRow
        Public ReadOnly Property DataRow As Object

        Friend Sub New(dataRow As Object)
            Me.DataRow = dataRow
        End Sub
    End Class

    Public Class GridEXSelectedItem
        Private ReadOnly _row As DataGridViewRow

        Friend Sub New(row As DataGridViewRow)
            _row = row
        End Sub

        Public Function GetRow() As GridEXRow
            Return New GridEXRow(_row.DataBoundItem)
        End Function
    End Class

    Public Class RowDragEventArgs
        Inherits EventArgs

        Public ReadOnly Property Items As GridEXSelectedItem()

        Friend Sub New(items As GridEXSelectedItem())
            Me.Items = items
        End Sub
    End Class

    Public Class GridEX
        Inherits DataGridView

        Private _currentLayout As GridEXLayout
        Private _dragStart As Point?
        Private _table As DataTable
        Private _raisingRecordEvent As Boolean

        Public Event RecordAdded As EventHandler
        Public Event RecordUpdated As EventHandler
        Public Event RecordsDeleted As EventHandler
        Public Event RowDrag(sender As Object, e As RowDragEventArgs)

        Public Sub New()
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub

        Public Property AllowAddNew As InheritableBoolean
            Get
                Return If(AllowUserToAddRows, InheritableBoolean.True, InheritableBoolean.False)
            End Get
            Set(value As InheritableBoolean)
                AllowUserToAddRows = (value = InheritableBoolean.True)
            End Set
        End Property

        Public Property AllowDelete As InheritableBoolean
            Get
                Return If(AllowUserToDeleteRows, InheritableBoolean.True, InheritableBoolean.False)
            End Get
            Set(value As InheritableBoolean)
                AllowUserToDeleteRows = (value = InheritableBoolean.True)
            End Set
        End Property

        Public Property AllowEdit As InheritableBoolean
            Get
                Return If([ReadOnly], InheritableBoolean.False, InheritableBoolean.True)
            End Get
            Set(value As InheritableBoolean)
                [ReadOnly] = (value = InheritableBoolean.False)
            End Set
        End Property

        Public Property AllowColumnDrag As Boolean
            Get
                Return AllowUserToOrderColumns
            End Get
            Set(value As Boolean)
                AllowUserToOrderColumns = value
            End Set
        End Property

        Public Property RowHeaders As InheritableBoolean
            Get
                Return If(RowHeadersVisible, InheritableBoolean.True, InheritableBoolean.False)
            End Get
            Set(value As InheritableBoolean)
                RowHeadersVisible = (value = InheritableBoolean.True)
            End Set
        End Property

        ''' <summary>
        ''' AllowRemoveColumns, BuiltInTextsData, FilterMode, GroupByBoxVisible, Hierarchical and
        ''' VisualStyle are only stored here, so no group-by box or child rows appear, unlike
        ''' GridEX, where GroupByBoxVisible shows the group-by box and Hierarchical shows child
        ''' tables.
        ''' </summary>
        Public Property AllowRemoveColumns As InheritableBoolean
        Public Property BoundMode As BoundMode
        Public Property BuiltInTextsData As String
        Public Property DesignTimeLayout As GridEXLayout
        Public Property FilterMode As FilterMode
        Public Property FilterRowButtonStyle As FilterRowButtonStyle
        Public Property GroupByBoxVisible As Boolean
        Public Property Hierarchical As Boolean
        Public ReadOnly Property Layouts As New List(Of GridEXLayout)
        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleManager As Common.VisualStyleManager

        ''' <summary>The layout shown; until one is set, the designer's.</summary>
        Public Property CurrentLayout As GridEXLayout
            Get
                Return If(_currentLayout, If(DesignTimeLayout, Layouts.FirstOrDefault(Function(l) l.IsCurrentLayout)))
            End Get
            Set(value As GridEXLayout)
                _currentLayout = value
                ApplyLayout()
            End Set
        End Property

        Public ReadOnly Property SelectedItems As GridEXSelectedItem()
            Get
                Return (From r As DataGridViewRow In SelectedRows Where Not r.IsNewRow
                        Select New GridEXSelectedItem(r)).ToArray()
            End Get
        End Property

        Public Sub SaveLayoutFile(stream As Stream)
            Using writer As New StreamWriter(stream)
                writer.Write(String.Join(vbLf, From c As DataGridViewColumn In Columns Order By c.DisplayIndex
                                               Select String.Join(";", c.Name, c.HeaderText, c.Width, c.Visible)))
            End Using
        End Sub

        Public Sub LoadLayoutFile(stream As Stream)
            Using reader As New StreamReader(stream)
                CurrentLayout = New GridEXLayout With {.LayoutString = reader.ReadToEnd()}
            End Using
        End Sub

        ''' <summary>A window listing the columns, where checking one shows it.</summary>
        Public Sub ShowFieldChooser()
            Dim columns = (From c As DataGridViewColumn In Me.Columns Order By c.DisplayIndex).ToArray()
            Dim list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            For Each column In columns
                list.Items.Add(column.HeaderText, column.Visible)
            Next
            AddHandler list.ItemCheck, Sub(s, e) columns(e.Index).Visible = (e.NewValue = CheckState.Checked)
            Dim chooser As New Form With {.Text = "Campi", .Tag = Me, .Size = New Size(220, 320),
                                          .FormBorderStyle = FormBorderStyle.SizableToolWindow}
            chooser.Controls.Add(list)
            chooser.Show(FindForm())
        End Sub

        Private Sub ApplyLayout()
            Dim layout = CurrentLayout
            If layout Is Nothing OrElse Columns.Count = 0 Then Return
            For Each column As DataGridViewColumn In Columns
                column.Visible = False
                column.Tag = layout
            Next
            Dim order As New List(Of DataGridViewColumn)
            For Each line In layout.LayoutString.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields = line.Split(";"c)
                Dim column = Columns(fields(0))
                If column Is Nothing Then Continue For
                column.HeaderText = fields(1)
                column.Width = CInt(fields(2))
                column.Visible = CBool(fields(3))
                order.Add(column)
            Next
            order.AddRange(From c As DataGridViewColumn In Columns Where Not order.Contains(c))
            For Each column In Enumerable.Reverse(order)
                column.DisplayIndex = 0
            Next
        End Sub

        Protected Overrides Sub OnDataSourceChanged(e As EventArgs)
            MyBase.OnDataSourceChanged(e)
            Dim list = TryCast(DataSource, IBindingList)
            If list IsNot Nothing Then
                RemoveHandler list.ListChanged, AddressOf OnListChanged
                AddHandler list.ListChanged, AddressOf OnListChanged
            End If
        End Sub

        ''' <summary>Mono keeps the old columns when a bound list turns into one of other fields.</summary>
        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.Reset Then Return
            Dim fields = ListBindingHelper.GetListItemProperties(DataSource)
            If (From c As DataGridViewColumn In Columns Where fields.Find(c.DataPropertyName, False) Is Nothing).Any() Then
                Dim source = DataSource
                DataSource = Nothing
                DataSource = source
            End If
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            WatchTable()
            If (From c As DataGridViewColumn In Columns Where c.Tag Is Nothing).Any() Then ApplyLayout()
        End Sub

        ''' <summary>The record events follow the rows committed to the bound table: the grid commits
        ''' a row when the user leaves it. Changes made while a handler runs raise nothing.</summary>
        Private Sub WatchTable()
            Dim list = ListBindingHelper.GetList(DataSource)
            If TypeOf list Is BindingSource Then list = CType(list, BindingSource).List
            Dim table = TryCast(list, DataView)?.Table
            If table Is _table Then Return
            If _table IsNot Nothing Then
                RemoveHandler _table.RowChanged, AddressOf OnRowChanged
                RemoveHandler _table.RowDeleted, AddressOf OnRowChanged
            End If
            _table = table
            If table IsNot Nothing Then
                AddHandler table.RowChanged, AddressOf OnRowChanged
                AddHandler table.RowDeleted, AddressOf OnRowChanged
            End If
        End Sub

        ''' <summary>Mono's DataGridView adds a row for each item that the list reports added, also for a new
        ''' record that it already shows, when the record is committed: one row an item stays, the new-row
        ''' line goes last, and the current cell stays on its item or on the new-row line.</summary>
        Private Sub Resync()
            Dim cell = CurrentCellAddress
            Dim addNew = AllowUserToAddRows
            AllowUserToAddRows = False
            While Rows.Count > BindingContext(DataSource, DataMember).Count
                Rows.RemoveAt(Rows.Count - 1)
            End While
            AllowUserToAddRows = addNew
            If cell.Y >= 0 AndAlso Rows.Count > 0 AndAlso cell.Y <> CurrentCellAddress.Y Then CurrentCell = Rows(Math.Min(cell.Y, Rows.Count - 1)).Cells(cell.X)
        End Sub

        Private Sub OnRowChanged(sender As Object, e As DataRowChangeEventArgs)
            If e.Action = DataRowAction.Add AndAlso IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Resync))
            If _raisingRecordEvent Then Return
            _raisingRecordEvent = True
            Try
                If e.Action = DataRowAction.Add AndAlso e.Row.RowState = DataRowState.Added Then RaiseEvent RecordAdded(Me, EventArgs.Empty)
                If e.Action = DataRowAction.Change AndAlso e.Row.RowState = DataRowState.Modified Then RaiseEvent RecordUpdated(Me, EventArgs.Empty)
                If e.Action = DataRowAction.Delete Then RaiseEvent RecordsDeleted(Me, EventArgs.Empty)
            Finally
                _raisingRecordEvent = False
            End Try
        End Sub

        ''' <summary>Mono's DataGridView starts a record as soon as its current cell reaches the new-row line,
        ''' also while its rows are out of step with the list, and then loses its place among the rows. Here
        ''' the line ends the edit of the row left behind, and typing in it starts the record.</summary>
        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            Dim manager = BindingContext(DataSource, DataMember)
            If e.Row.Index <> manager.Count Then Return
            manager.EndCurrentEdit()
            ' Mono moves the list to its last item on the way, and the current cell with it.
            If CurrentCellAddress.Y <> e.Row.Index Then CurrentCell = e.Row.Cells(CurrentCellAddress.X)
        End Sub

        ''' <summary>The new record takes the new-row line's place, and a new-row line goes below it.</summary>
        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            If e.RowIndex <> NewRowIndex Then
                MyBase.OnCellBeginEdit(e)
                Return
            End If
            e.Cancel = True
            BindingContext(DataSource, DataMember).AddNew()
            Resync()
            BeginEdit(True)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            _dragStart = If(HitTest(e.X, e.Y).RowIndex >= 0, e.Location, CType(Nothing, Point?))
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button <> MouseButtons.Left OrElse Not _dragStart.HasValue Then Return
            Dim area As New Rectangle(_dragStart.Value - New Size(SystemInformation.DragSize.Width \ 2, SystemInformation.DragSize.Height \ 2), SystemInformation.DragSize)
            If area.Contains(e.Location) Then Return
            _dragStart = Nothing
            RaiseEvent RowDrag(Me, New RowDragEventArgs(SelectedItems))
        End Sub
    End Class

End Namespace

Namespace Janus.Windows.GridEX.Export

    ''' <summary>Writes a grid's visible columns and all its rows as a SpreadsheetML workbook.</summary>
    Public Class GridEXExporter
        Inherits Component

        Private Const Spreadsheet = "urn:schemas-microsoft-com:office:spreadsheet"

        Public Property GridEX As GridEX
        ''' <summary>
        ''' IncludeChildTables and IncludeCollapsedRows are ignored here: Export writes every grid
        ''' row except the new-row line and never a child table, whereas GridEXExporter exports
        ''' child tables when IncludeChildTables is set.
        ''' </summary>
        Public Property IncludeChildTables As Boolean
        Public Property IncludeCollapsedRows As Boolean

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Export(stream As Stream)
            Dim columns = (From c As DataGridViewColumn In GridEX.Columns Where c.Visible Order By c.DisplayIndex).ToArray()
            Using writer = Xml.XmlWriter.Create(stream, New Xml.XmlWriterSettings With {.Indent = True})
                writer.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                writer.WriteStartElement("Workbook", Spreadsheet)
                writer.WriteStartElement("Worksheet", Spreadsheet)
                writer.WriteAttributeString("Name", Spreadsheet, GridEX.Name)
                writer.WriteStartElement("Table", Spreadsheet)
                WriteRow(writer, From c In columns Select c.HeaderText)
                For Each row As DataGridViewRow In GridEX.Rows
                    If Not row.IsNewRow Then WriteRow(writer, From c In columns Select Convert.ToString(row.Cells(c.Index).Value))
                Next
                writer.WriteEndDocument()
            End Using
        End Sub

        Private Shared Sub WriteRow(writer As Xml.XmlWriter, values As IEnumerable(Of String))
            writer.WriteStartElement("Row", Spreadsheet)
            For Each value In values
                writer.WriteStartElement("Cell", Spreadsheet)
                writer.WriteStartElement("Data", Spreadsheet)
                writer.WriteAttributeString("Type", Spreadsheet, "String")
                writer.WriteString(value)
                writer.WriteEndElement()
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
        End Sub
    End Class

End Namespace
