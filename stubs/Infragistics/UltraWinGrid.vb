' Stand-in for Infragistics.Win.UltraWinGrid: UltraGrid and UltraCombo show the rows of their
' DataSource (a DataTable or DataView) in a WinForms DataGridView. Binding raises InitializeLayout;
' what its handlers set on the columns (Hidden, Format, CellAppearance.TextHAlign) and AutoFitColumns
' and CellClickAction take effect. Rows select one at a time, in code (Rows(i).Selected = True) or by
' a user's click, which raises Click; a double-click raises DoubleClick. The other layout members only
' dress the grid and are plain properties.
Imports System.ComponentModel
Imports System.Data

Namespace Infragistics.Win.UltraWinGrid

    Public Enum AllowAddNew
        [Default]
        No
        Yes
    End Enum

    Public Enum CellClickAction
        [Default]
        EditAndSelectText
        RowSelect
    End Enum

    Public Enum ColumnAutoSizeMode
        [Default]
        AllRowsInBand
    End Enum

    Public Enum HeaderClickAction
        [Default]
        SortMulti
        SortSingle
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
        ScrollToLastItem
    End Enum

    Public Enum ScrollStyle
        Deferred
        Immediate
    End Enum

    Public Enum SelectType
        [Default]
        None
        [Single]
    End Enum

    Public Enum TabNavigation
        NextCell
        NextControl
    End Enum

    Public Enum ViewStyle
        MultiBand
        SingleBand
    End Enum

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs

        Public Sub New(ByVal layout As UltraGridLayout)
            Me.Layout = layout
        End Sub

        Public ReadOnly Property Layout As UltraGridLayout
    End Class

    Public Class UltraGridOverride
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property CardAreaAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property RowSelectorAppearance As Appearance
        Public Property SelectedRowAppearance As Appearance
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeRow As SelectType
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public Property AutoFitColumns As Boolean
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
        Public ReadOnly Property Override As New UltraGridOverride
        ''' <summary>The bands the designer saved; the shown band is Bands(0), made from the data.</summary>
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public ReadOnly Property Bands As New List(Of UltraGridBand)
    End Class

    Public Class UltraGridBand
        ''' <summary>
        ''' parentIndex is ignored in this stub, so a band never gets a parent. In Infragistics it
        ''' gives the index of the band's parent band, with -1 for a root band.
        ''' </summary>
        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            Me.Key = key
        End Sub

        Public Property Key As String
        Public Property AddButtonCaption As String
        Public ReadOnly Property Columns As New List(Of UltraGridColumn)
    End Class

    Public Class UltraGridColumn
        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub

        Public Property Key As String
        Public Property Hidden As Boolean
        Public Property Format As String
        Public ReadOnly Property CellAppearance As New Appearance
    End Class

    Public Class UltraGridCell
        Public Sub New(ByVal column As UltraGridColumn, ByVal value As Object)
            Me.Column = column
            Me.Value = value
        End Sub

        Public ReadOnly Property Column As UltraGridColumn
        Public ReadOnly Property Value As Object

        ''' <summary>The value as shown, in the column's Format.</summary>
        Public ReadOnly Property Text As String
            Get
                If Value Is Nothing OrElse IsDBNull(Value) Then Return ""
                If Column.Format <> "" AndAlso TypeOf Value Is IFormattable Then
                    Return DirectCast(Value, IFormattable).ToString(Column.Format, Nothing)
                End If
                Return Value.ToString
            End Get
        End Property
    End Class

    Public Class UltraGridRow
        Private ReadOnly m_Grid As UltraGridBase
        Friend m_Selected As Boolean

        Friend Sub New(ByVal grid As UltraGridBase, ByVal index As Integer)
            m_Grid = grid
            Me.Index = index
        End Sub

        Public ReadOnly Property Index As Integer
        Public ReadOnly Property Cells As New List(Of UltraGridCell)

        Public Property Selected As Boolean
            Get
                Return m_Selected
            End Get
            Set(ByVal value As Boolean)
                m_Grid.SelectRow(Me, value)
            End Set
        End Property
    End Class

    Public Class SelectedRows
        Private ReadOnly m_Grid As UltraGridBase

        Friend Sub New(ByVal grid As UltraGridBase)
            m_Grid = grid
        End Sub

        Public ReadOnly Property Rows As List(Of UltraGridRow)
            Get
                Return m_Grid.Rows.FindAll(Function(r) r.Selected)
            End Get
        End Property
    End Class

    ''' <summary>What UltraGrid and UltraCombo share: the data, the layout and the shown rows.</summary>
    Public MustInherit Class UltraGridBase
        Inherits Control
        Implements ISupportInitialize

        Protected ReadOnly Grid As New ShownGrid With {.Owner = Me}
        Private m_DataSource As Object
        Private m_Filling As Boolean

        Public Event InitializeLayout(ByVal sender As Object, ByVal e As InitializeLayoutEventArgs)

        Public Sub New()
            ' The shown grid is always read-only and never adds or deletes rows, whatever
            ' AllowUpdate, AllowAddNew and AllowDelete in Override say. An Infragistics grid lets
            ' cells be edited unless AllowUpdate turns it off.
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.AllowUserToResizeRows = False
            Grid.MultiSelect = False
            Grid.RowHeadersWidth = 24
            Grid.BackgroundColor = Color.White
            AddHandler Grid.SelectionChanged, AddressOf Grid_SelectionChanged
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
        End Sub

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public ReadOnly Property Rows As New List(Of UltraGridRow)

        Public Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(ByVal value As Object)
                m_DataSource = value
                Bind()
            End Set
        End Property

        Private Sub Bind()
            ' Only a DataTable or DataView is shown here. Any other DataSource, such as a DataSet
            ' or a list, gives an empty band, whereas Infragistics binds any list source.
            Dim view As DataView = If(TypeOf m_DataSource Is DataTable, DirectCast(m_DataSource, DataTable).DefaultView, TryCast(m_DataSource, DataView))
            Dim band As New UltraGridBand("", -1)
            Rows.Clear()
            If view IsNot Nothing Then
                For Each col As DataColumn In view.Table.Columns
                    band.Columns.Add(New UltraGridColumn(col.ColumnName))
                Next
                ' Rows and cell values are copied once, when DataSource is set, so later edits to
                ' the table or its view don't reach the grid until DataSource is set again.
                ' Infragistics follows the list's change notifications.
                For Each item As DataRowView In view
                    Dim row As New UltraGridRow(Me, Rows.Count)
                    For j As Integer = 0 To band.Columns.Count - 1
                        row.Cells.Add(New UltraGridCell(band.Columns(j), item(j)))
                    Next
                    Rows.Add(row)
                Next
            End If
            DisplayLayout.Bands.Clear()
            DisplayLayout.Bands.Add(band)
            RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(DisplayLayout))
            ' Column settings are read only here, right after InitializeLayout, so changing
            ' Hidden, Format or TextHAlign later has no effect until the next bind. In
            ' Infragistics such changes show at once.
            ShowRows(band)
            OnSelectionChanged()
        End Sub

        Private Sub ShowRows(ByVal band As UltraGridBand)
            m_Filling = True
            Grid.Rows.Clear()
            Grid.Columns.Clear()
            For Each col As UltraGridColumn In band.Columns
                Dim c As New DataGridViewTextBoxColumn
                c.Name = col.Key
                c.HeaderText = col.Key
                c.Visible = Not col.Hidden
                c.SortMode = DataGridViewColumnSortMode.NotSortable
                If DisplayLayout.AutoFitColumns Then c.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill Else c.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Select Case col.CellAppearance.TextHAlign
                    Case HAlign.Right : c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Case HAlign.Center : c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                End Select
                Grid.Columns.Add(c)
            Next
            If band.Columns.Count > 0 Then
                For Each row As UltraGridRow In Rows
                    Grid.Rows.Add(row.Cells.ConvertAll(Function(cell) CObj(cell.Text)).ToArray)
                Next
            End If
            ' A combo always chooses whole rows.
            Grid.SelectionMode = If(DisplayLayout.Override.CellClickAction = CellClickAction.RowSelect OrElse TypeOf Me Is UltraCombo, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.RowHeaderSelect)
            Grid.ClearSelection()
            m_Filling = False
        End Sub

        Friend Sub SelectRow(ByVal row As UltraGridRow, ByVal selected As Boolean)
            For Each r As UltraGridRow In Rows
                If r Is row Then
                    r.m_Selected = selected
                ElseIf selected Then
                    r.m_Selected = False
                End If
            Next
            ShowSelection()
            OnSelectionChanged()
        End Sub

        ' The shown grid's selection and current row follow the rows' Selected.
        Private Sub ShowSelection()
            m_Filling = True
            Dim shown As DataGridViewColumn = Grid.Columns.GetFirstColumn(DataGridViewElementStates.Visible)
            For Each r As UltraGridRow In Rows
                If r.m_Selected AndAlso shown IsNot Nothing Then Grid.CurrentCell = Grid.Rows(r.Index).Cells(shown.Index)
            Next
            For Each r As UltraGridRow In Rows
                Grid.Rows(r.Index).Selected = r.m_Selected
            Next
            m_Filling = False
        End Sub

        ' A user's click or key selects rows in the shown grid.
        Private Sub Grid_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If m_Filling Then Return
            For Each r As UltraGridRow In Rows
                r.m_Selected = Grid.Rows(r.Index).Selected
            Next
            OnSelectionChanged()
        End Sub

        ' Under Mono the grid moves its current cell to the first row when it gets a window or joins a
        ' form: the rows' own selection is shown again instead.
        Protected Class ShownGrid
            Inherits DataGridView

            Friend Owner As UltraGridBase

            Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
                Owner.m_Filling = True
                MyBase.OnBindingContextChanged(e)
                Owner.ShowSelection()
            End Sub

            Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
                Owner.m_Filling = True
                MyBase.OnHandleCreated(e)
                Owner.ShowSelection()
            End Sub
        End Class

        Protected Overridable Sub OnSelectionChanged()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraGrid
        Inherits UltraGridBase

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Controls.Add(Grid)
        End Sub

        Public ReadOnly Property Selected As New SelectedRows(Me)
    End Class

    ''' <summary>A box showing the chosen row; its button drops the grid down to choose from.</summary>
    Public Class UltraCombo
        Inherits UltraGridBase

        Private ReadOnly m_Box As New TextBox
        Private ReadOnly m_DropDown As New DropDown
        Private m_SelectedRow As UltraGridRow

        Public Sub New()
            Dim button As New Button With {.Dock = DockStyle.Right, .Width = 18, .TabStop = False}
            AddHandler button.Paint, Sub(s, e) ControlPaint.DrawComboButton(e.Graphics, button.ClientRectangle, ButtonState.Normal)
            m_Box.ReadOnly = True
            m_Box.BackColor = Color.White
            m_Box.Dock = DockStyle.Fill
            Controls.Add(m_Box)
            Controls.Add(button)
            Grid.Size = New Size(250, 150)
            Dim host As New ToolStripControlHost(Grid)
            host.AutoSize = False
            host.Margin = Padding.Empty
            host.Size = Grid.Size
            m_DropDown.Padding = Padding.Empty
            m_DropDown.Items.Add(host)
            AddHandler button.Click, AddressOf ShowDropDown
            AddHandler m_Box.Click, AddressOf ShowDropDown
            AddHandler Grid.CellMouseClick, AddressOf Grid_CellMouseClick
        End Sub

        Public Property BorderStyle As UIElementBorderStyle
        Public Property CharacterCasing As CharacterCasing
        Public Property DisplayMember As String
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        ''' <summary>
        ''' ValueMember is only stored and there is no Value property. In Infragistics, ValueMember
        ''' names the column whose cell gives the combo's Value.
        ''' </summary>
        Public Property ValueMember As String

        Public ReadOnly Property SelectedRow As UltraGridRow
            Get
                Return m_SelectedRow
            End Get
        End Property

        ''' <summary>The chosen row's DisplayMember cell, by default its first shown cell.</summary>
        Public Overrides Property Text As String
            Get
                If m_SelectedRow Is Nothing Then Return ""
                For Each cell As UltraGridCell In m_SelectedRow.Cells
                    If If(DisplayMember = "", Not cell.Column.Hidden, cell.Column.Key = DisplayMember) Then Return cell.Text
                Next
                Return ""
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
            End Set
        End Property

        Private Sub ShowDropDown(ByVal sender As Object, ByVal e As EventArgs)
            Grid.Width = Math.Max(Width, Grid.Width)
            m_DropDown.Items(0).Size = Grid.Size
            m_DropDown.Show(Me, New Point(0, Height))
        End Sub

        ' A click on a row in the dropped-down grid chooses it.
        Private Sub Grid_CellMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs)
            If e.RowIndex >= 0 Then Rows(e.RowIndex).Selected = True
            m_DropDown.CloseOnChoice()
        End Sub

        ' Mono's drop-down keeps the keyboard when it is closed by a call, until an item click hands it back.
        Private Class DropDown
            Inherits ToolStripDropDown

            Public Sub CloseOnChoice()
                OnItemClicked(New ToolStripItemClickedEventArgs(Items(0)))
                Close(ToolStripDropDownCloseReason.ItemClicked)
            End Sub
        End Class

        Protected Overrides Sub OnSelectionChanged()
            m_SelectedRow = Rows.Find(Function(r) r.Selected)
            m_Box.Text = Text
        End Sub
    End Class

End Namespace
