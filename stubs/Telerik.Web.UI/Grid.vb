' Stand-in for Telerik.Web.UI (Telerik UI for ASP.NET AJAX), which no package registry here serves.
' RadGrid: a plain table. Rebind raises NeedDataSource and binds the grid to the DataSource that its handler sets;
' a grid that was never bound does so before it renders. Each row is a GridDataItem (a naming container and data
' item container) holding each column's ItemTemplate in a cell, hidden columns bound but not rendered; the rows
' and their data keys come back on postback. Paging, sorting, filtering, grouping and client settings are kept
' and not acted on.
Namespace Telerik.Web.UI

    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer

        Public Event NeedDataSource As GridNeedDataSourceEventHandler

        Public Property DataSource As Object
        Public ReadOnly Property MasterTableView As New GridTableView()
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings()
        Public ReadOnly Property ClientSettings As New GridClientSettings()
        Public ReadOnly Property FilterMenu As New GridFilterMenu()
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        Public Property Skin As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Sub Rebind()
            RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs())
            DataBind()
        End Sub

        Public Overrides Sub DataBind()
            OnDataBinding(EventArgs.Empty)
            Controls.Clear()
            ClearChildViewState()
            Dim count As Integer = 0
            ' The cast needs a data source that is itself IEnumerable. A DataTable, which
            ' Telerik's grid binds through IListSource, is not one and fails here; its DefaultView
            ' or a list binds.
            For Each dataItem As Object In CType(DataSource, IEnumerable)
                Dim row As GridDataItem = CreateItem()
                row.DataItem = dataItem
                row.DataBind()
                row.KeepDataKeys(MasterTableView.DataKeyNames)
                count += 1
            Next
            ViewState("ItemCount") = count
            ChildControlsCreated = True
        End Sub

        ' On postback: the rows of the last binding, from the view state.
        Protected Overrides Sub CreateChildControls()
            For index As Integer = 1 To CInt(If(ViewState("ItemCount"), 0))
                CreateItem()
            Next
        End Sub

        Private Function CreateItem() As GridDataItem
            Dim row As New GridDataItem()
            For Each column As GridTemplateColumn In MasterTableView.Columns
                Dim cell As New TableCell() With {.Visible = column.Visible}
                cell.ApplyStyle(column.ItemStyle)
                column.ItemTemplate.InstantiateIn(cell)
                row.Cells.Add(cell)
            Next
            ' Rows go straight into the grid's own Controls, so a row's Parent is the grid. In
            ' Telerik's grid, items sit inside the MasterTableView's table instead.
            Controls.Add(row)
            Return row
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If ViewState("ItemCount") Is Nothing Then Rebind()
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgMasterTable")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)
            For Each column As GridTemplateColumn In MasterTableView.Columns.Where(Function(c) c.Visible)
                column.HeaderStyle.AddAttributesToRender(writer)
                writer.RenderBeginTag(HtmlTextWriterTag.Th)
                writer.WriteEncodedText(column.HeaderText)
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
            MyBase.RenderContents(writer)
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class GridItem
        Inherits TableRow
        Implements IDataItemContainer

        Public Property DataItem As Object Implements IDataItemContainer.DataItem

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return Parent.Controls.IndexOf(Me)
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return DataItemIndex
            End Get
        End Property
    End Class

    Public Class GridDataItem
        Inherits GridItem

        Public Function GetDataKeyValue(keyName As String) As Object
            Return ViewState(keyName)
        End Function

        Friend Sub KeepDataKeys(keyNames As String())
            For Each keyName As String In keyNames
                ViewState(keyName) = DataBinder.GetPropertyValue(DataItem, keyName)
            Next
        End Sub
    End Class

    Public Class GridTableView
        Public Property DataKeyNames As String() = {}
        Public Property ClientDataKeyNames As String()
        Public Property AllowFilteringByColumn As Boolean
        Public ReadOnly Property PagerStyle As New GridPagerStyle()
        Public ReadOnly Property Columns As New GridColumnCollection()
    End Class

    Public Class GridTemplateColumn
        Public Property ItemTemplate As ITemplate
        Public Property DataField As String
        Public Property UniqueName As String
        Public Property SortExpression As String
        Public Property HeaderText As String
        Public Property DataType As Type
        Public Property Visible As Boolean = True
        Public Property AllowFiltering As Boolean = True
        Public ReadOnly Property HeaderStyle As New TableItemStyle()
        Public ReadOnly Property ItemStyle As New TableItemStyle()
    End Class

    ''' <summary>
    ''' Holds template columns only, whereas Telerik's column collection takes any GridColumn, such
    ''' as bound or button columns.
    ''' </summary>
    Public Class GridColumnCollection
        Inherits Collection(Of GridTemplateColumn)
    End Class

    Public Enum GridPagerMode
        NextPrevAndNumeric
    End Enum

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridClientSettings
        Public Property EnableRowHoverStyle As Boolean
        Public Property AllowRowsDragDrop As Boolean
        Public ReadOnly Property Scrolling As New GridScrolling()
    End Class

    Public Class GridScrolling
        Public Property AllowScroll As Boolean
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings()
    End Class

End Namespace
