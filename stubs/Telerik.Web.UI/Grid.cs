// Plain stand-in for the commercial Telerik ASP.NET control suite (Telerik.Web.UI), which no registry serves.
// RadGrid: binds its DataSource through NeedDataSource and renders an HTML table of its columns,
// with paging, sorting and a filter row, and raises ItemDataBound / ItemCommand.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Web;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    public enum GridItemType { Item, AlternatingItem, Header, Pager, NestedView, FilteringItem, NoRecordsItem }
    public enum GridPagerMode { NextPrev, NextPrevAndNumeric, Advanced, Slider }
    public enum GridSortOrder { None, Ascending, Descending }

    public class GridPagerStyle
    {
        public GridPagerMode Mode { get; set; } = GridPagerMode.NextPrevAndNumeric;
    }

    public class GridGroupingSettings
    {
        public bool CaseSensitive { get; set; } = true;
    }

    public class GridSelecting
    {
        public bool AllowRowSelect { get; set; }
    }

    public class GridResizing
    {
        public bool AllowResizeToFit { get; set; }
        public bool AllowColumnResize { get; set; }
        public bool AllowRowResize { get; set; }
        public bool ResizeGridOnColumnResize { get; set; }
        public bool ClipCellContentOnResize { get; set; }
        public bool EnableRealTimeResize { get; set; }
    }

    public class GridClientSettings
    {
        public enum GridColumnsReorderMethod { Reorder }
        public bool AllowColumnsReorder { get; set; }
        public bool ReorderColumnsOnClient { get; set; }
        public GridColumnsReorderMethod ColumnsReorderMethod { get; set; }
        public bool EnableRowHoverStyle { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridSelecting Selecting { get; } = new GridSelecting();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridResizing Resizing { get; } = new GridResizing();
    }

    /// <summary>The filter functions offered in the filter row; pages remove the ones they do not want.</summary>
    public class GridFilterMenu : RadMenu
    {
        public GridFilterMenu()
        {
            foreach (var f in "NoFilter Contains DoesNotContain StartsWith EndsWith EqualTo NotEqualTo GreaterThan LessThan GreaterThanOrEqualTo LessThanOrEqualTo IsEmpty NotIsEmpty IsNull NotIsNull".Split(' '))
                Items.Add(new RadMenuItem { Text = f });
        }
    }

    // ---------------- Columns ----------------

    /// <summary>Lets markup give a column's DataType by name (DataType="System.String").</summary>
    internal class TypeNameConverter : TypeConverter
    {
        public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType) => sourceType == typeof(string);
        public override bool CanConvertTo(ITypeDescriptorContext context, Type destinationType) => destinationType == typeof(System.ComponentModel.Design.Serialization.InstanceDescriptor);
        public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value) => Type.GetType((string)value, true, true);
        public override object ConvertTo(ITypeDescriptorContext context, CultureInfo culture, object value, Type destinationType) =>
            new System.ComponentModel.Design.Serialization.InstanceDescriptor(typeof(Type).GetMethod("GetType", new[] { typeof(string) }), new object[] { ((Type)value).AssemblyQualifiedName });
    }

    public class GridColumn
    {
        public string UniqueName { get; set; }
        public string HeaderText { get; set; }
        [TypeConverter(typeof(TypeNameConverter))]
        public Type DataType { get; set; }
        public string SortExpression { get; set; }
        public bool Visible { get; set; } = true;
        public bool AutoPostBackOnFilter { get; set; }
        public bool AllowFiltering { get; set; } = true;
        public bool Reorderable { get; set; } = true;
        public Unit FilterControlWidth { get; set; }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public TableItemStyle HeaderStyle { get; } = new TableItemStyle();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public TableItemStyle ItemStyle { get; } = new TableItemStyle();
        internal virtual string Field => null;
        internal virtual void InitializeCell(TableCell cell) { }
        internal virtual void BindCell(TableCell cell, object dataItem) { }
    }

    public class GridEditableColumn : GridColumn
    {
        public string DataField { get; set; }
        public bool ConvertEmptyStringToNull { get; set; } = true;
        internal override string Field => DataField;
    }

    public class GridBoundColumn : GridEditableColumn
    {
        public string DataFormatString { get; set; }
        internal override void BindCell(TableCell cell, object dataItem)
        {
            object v = DataBinder.Eval(dataItem, DataField);
            string s = v == null || v is DBNull ? "" : string.IsNullOrEmpty(DataFormatString) ? Convert.ToString(v) : string.Format(DataFormatString, v);
            cell.Text = s == "" ? "&nbsp;" : HttpUtility.HtmlEncode(s);
        }
    }

    public class GridDateTimeColumn : GridBoundColumn { }

    public class GridTemplateColumn : GridEditableColumn
    {
        [PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(typeof(GridItem))]
        public ITemplate ItemTemplate { get; set; }
        internal override void InitializeCell(TableCell cell) => ItemTemplate?.InstantiateIn(cell);
    }

    public class GridColumnCollection : Collection<GridColumn>
    {
        public GridColumn FindByUniqueName(string name) => this.FirstOrDefault(c => c.UniqueName == name);
    }

    public class GridSortExpression
    {
        public string FieldName { get; set; }
        public GridSortOrder SortOrder { get; set; }
    }
    public class GridSortExpressionCollection : Collection<GridSortExpression> { }
    public class GridGroupByExpressionCollection : Collection<object> { }

    // ---------------- Items ----------------

    public class GridItem : TableRow, INamingContainer, IDataItemContainer
    {
        public GridItem(GridTableView owner, GridItemType type, int itemIndex) { OwnerTableView = owner; ItemType = type; ItemIndex = itemIndex; }
        public GridTableView OwnerTableView { get; }
        internal GridItemType ItemType { get; }
        public int ItemIndex { get; }
        public object DataItem { get; set; }
        int IDataItemContainer.DataItemIndex => ItemIndex;
        int IDataItemContainer.DisplayIndex => ItemIndex;
        protected override bool OnBubbleEvent(object source, EventArgs args)
        {
            if (!(args is CommandEventArgs ce) || args is GridCommandEventArgs) return false;
            RaiseBubbleEvent(this, new GridCommandEventArgs(this, ce));
            return true;
        }
    }

    public class GridDataItem : GridItem
    {
        public GridDataItem(GridTableView owner, int itemIndex, GridItemType type) : base(owner, type, itemIndex) { }
        public TableCell this[string columnUniqueName]
        {
            get { int i = OwnerTableView.Columns.IndexOf(OwnerTableView.GetColumn(columnUniqueName)); return i >= 0 ? Cells[i] : null; }
        }
        public object GetDataKeyValue(string keyName) => OwnerTableView.DataKeyValues[ItemIndex][keyName];
    }

    /// <summary>Item of a nested view template; these grids have none, so GetItems never returns one.</summary>
    public class GridNestedViewItem : GridItem
    {
        public GridNestedViewItem(GridTableView owner, GridDataItem parent) : base(owner, GridItemType.NestedView, parent.ItemIndex) { ParentItem = parent; }
        public GridDataItem ParentItem { get; }
    }

    // ---------------- Events ----------------

    public class GridNeedDataSourceEventArgs : EventArgs { }
    public delegate void GridNeedDataSourceEventHandler(object sender, GridNeedDataSourceEventArgs e);

    public class GridItemEventArgs : EventArgs
    {
        public GridItemEventArgs(GridItem item) { Item = item; }
        public GridItem Item { get; }
    }
    public delegate void GridItemEventHandler(object sender, GridItemEventArgs e);

    public class GridCommandEventArgs : CommandEventArgs
    {
        public GridCommandEventArgs(GridItem item, CommandEventArgs originalArgs) : base(originalArgs) { Item = item; }
        public GridItem Item { get; }
    }
    public delegate void GridCommandEventHandler(object sender, GridCommandEventArgs e);

    // ---------------- Table view: the table that holds the rows ----------------

    [ParseChildren(true), PersistChildren(false)]
    public class GridTableView : Table
    {
        internal RadGrid Grid;
        // The rows are rebuilt and bound again on every request, so they keep no view state.
        public GridTableView() { CssClass = "rgMasterTable"; Width = Unit.Percentage(100); EnableViewState = false; }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridColumnCollection Columns { get; } = new GridColumnCollection();
        [TypeConverter(typeof(StringArrayConverter))]
        public string[] DataKeyNames { get; set; } = new string[0];
        [TypeConverter(typeof(StringArrayConverter))]
        public string[] ClientDataKeyNames { get; set; }
        public DataKeyArray DataKeyValues { get; private set; } = new DataKeyArray(new ArrayList());
        [PersistenceMode(PersistenceMode.InnerProperty), TemplateContainer(typeof(GridItem))]
        public ITemplate NoRecordsTemplate { get; set; }
        public bool? AllowFilteringByColumn { get; set; }
        public bool ShowHeadersWhenNoRecords { get; set; } = true;
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridPagerStyle PagerStyle { get; } = new GridPagerStyle();
        public GridSortExpressionCollection SortExpressions { get; } = new GridSortExpressionCollection();
        public GridGroupByExpressionCollection GroupByExpressions { get; } = new GridGroupByExpressionCollection();
        /// <summary>Setting it to "" clears the filters of the filter row.</summary>
        public string FilterExpression { get => ""; set { if (string.IsNullOrEmpty(value)) Grid.ClearFilters(); } }
        public GridColumn GetColumn(string uniqueName) => Columns.FindByUniqueName(uniqueName);
        public GridItem[] GetItems(GridItemType itemType) => Rows.OfType<GridItem>().Where(i => i.ItemType == itemType).ToArray();
        public GridDataItem[] Items => Rows.OfType<GridDataItem>().ToArray();

        internal void Build(IList data)
        {
            Rows.Clear();
            var keys = new ArrayList();
            DataKeyValues = new DataKeyArray(keys);
            bool filtering = AllowFilteringByColumn ?? Grid.AllowFilteringByColumn;
            if (Grid.ShowHeader && (data.Count > 0 || ShowHeadersWhenNoRecords))
            {
                var header = NewRow(new GridItem(this, GridItemType.Header, -1), "h", c => Grid.HeaderStyle);
                header.CssClass = "rgHeader";
                for (int i = 0; i < Columns.Count; i++)
                {
                    var col = Columns[i];
                    string expr = col.SortExpression ?? col.Field;
                    header.Cells[i].ApplyStyle(col.HeaderStyle);
                    if (Grid.AllowSorting && !string.IsNullOrEmpty(expr))
                    {
                        var s = SortExpressions.FirstOrDefault(x => x.FieldName == expr);
                        header.Cells[i].Text = "<a href=\"" + HttpUtility.HtmlAttributeEncode(Grid.PostBackHref("Sort$" + expr)) + "\">" + HttpUtility.HtmlEncode(col.HeaderText) + "</a>"
                            + (s == null ? "" : s.SortOrder == GridSortOrder.Ascending ? " &#9650;" : " &#9660;");
                    }
                    else header.Cells[i].Text = HttpUtility.HtmlEncode(col.HeaderText);
                }
            }
            if (filtering)
            {
                var filter = NewRow(new GridItem(this, GridItemType.FilteringItem, -1), "f", c => c.ItemStyle);
                var functions = Grid.FilterMenu.Items.Select(m => m.Text).ToList();
                for (int i = 0; i < Columns.Count; i++)
                    if (Columns[i].AllowFiltering && Columns[i].Field != null)
                        filter.Cells[i].Text = Grid.FilterBoxHtml(Columns[i], functions);
            }
            for (int n = 0; n < data.Count; n++)
            {
                var item = new GridDataItem(this, n, n % 2 == 0 ? GridItemType.Item : GridItemType.AlternatingItem) { DataItem = data[n] };
                item.CssClass = n % 2 == 0 ? "rgRow" : "rgAltRow";
                NewRow(item, "i" + n, c => c.ItemStyle);
                for (int i = 0; i < Columns.Count; i++) Columns[i].InitializeCell(item.Cells[i]);
                var values = new OrderedDictionary();
                foreach (var k in DataKeyNames) values[k] = DataBinder.Eval(data[n], k);
                keys.Add(new DataKey(values, DataKeyNames));
                item.DataBind();
                for (int i = 0; i < Columns.Count; i++) Columns[i].BindCell(item.Cells[i], data[n]);
                Grid.RaiseItemDataBound(item);
            }
            if (data.Count == 0)
            {
                var none = new GridItem(this, GridItemType.NoRecordsItem, -1) { ID = "n" };
                var cell = new TableCell();
                none.Cells.Add(cell);
                Rows.Add(none);
                if (NoRecordsTemplate != null) NoRecordsTemplate.InstantiateIn(cell); else cell.Text = "No records to display.";
                none.DataBind();
            }
            if (Grid.AllowPaging && Grid.PageCount > 1)
            {
                var pager = new GridItem(this, GridItemType.Pager, -1) { ID = "p", CssClass = "rgPager" };
                pager.Cells.Add(new TableCell { Text = Grid.PagerHtml(PagerStyle.Mode) });
                Rows.Add(pager);
            }
        }

        GridItem NewRow(GridItem row, string id, Func<GridColumn, TableItemStyle> style)
        {
            row.ID = id;
            foreach (var col in Columns) { var c = row.ItemType == GridItemType.Header ? new TableHeaderCell() : new TableCell(); c.ApplyStyle(style(col)); row.Cells.Add(c); }
            Rows.Add(row);
            return row;
        }

        protected override void Render(HtmlTextWriter writer)
        {
            int visible = Columns.Count(c => c.Visible);
            foreach (GridItem row in Rows)
                if (row.ItemType == GridItemType.Pager || row.ItemType == GridItemType.NoRecordsItem) row.Cells[0].ColumnSpan = Math.Max(visible, 1);
                else for (int i = 0; i < row.Cells.Count; i++) row.Cells[i].Visible = Columns[i].Visible;
            base.Render(writer);
        }
    }

    // ---------------- The grid ----------------

    [ParseChildren(true), PersistChildren(false)]
    public class RadGrid : RadDataBoundControl, INamingContainer, IPostBackEventHandler
    {
        bool bound;
        readonly Dictionary<string, string[]> filters = new Dictionary<string, string[]>();

        public RadGrid()
        {
            MasterTableView = new GridTableView { Grid = this };
            PagerStyle = MasterTableView.PagerStyle;
            Controls.Add(MasterTableView);
        }
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridTableView MasterTableView { get; }
        public GridColumnCollection Columns => MasterTableView.Columns;
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridGroupingSettings GroupingSettings { get; } = new GridGroupingSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridClientSettings ClientSettings { get; } = new GridClientSettings();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridFilterMenu FilterMenu { get; } = new GridFilterMenu();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public TableItemStyle HeaderStyle { get; } = new TableItemStyle();
        [PersistenceMode(PersistenceMode.InnerProperty)]
        public GridPagerStyle PagerStyle { get; }

        public bool AllowPaging { get => Util.Get(ViewState, "AP", false); set => ViewState["AP"] = value; }
        public bool AllowSorting { get => Util.Get(ViewState, "AS", false); set => ViewState["AS"] = value; }
        public bool AllowFilteringByColumn { get => Util.Get(ViewState, "AF", false); set => ViewState["AF"] = value; }
        public int PageSize { get => ViewState["PS"] is int i ? i : 10; set => ViewState["PS"] = value; }
        public int CurrentPageIndex { get => ViewState["CP"] is int i ? i : 0; set => ViewState["CP"] = value; }
        internal int PageCount, ItemCount;
        public bool ShowHeader { get; set; } = true;
        public bool ShowStatusBar { get; set; }
        public bool AutoGenerateColumns { get; set; } = true;
        public bool EnableLinqExpressions { get; set; } = true;

        public event GridNeedDataSourceEventHandler NeedDataSource;
        public event GridItemEventHandler ItemDataBound;
        public event GridCommandEventHandler ItemCommand;
        internal void RaiseItemDataBound(GridItem item) => ItemDataBound?.Invoke(this, new GridItemEventArgs(item));

        public override void DataBind()
        {
            OnDataBinding(EventArgs.Empty);
            PerformDataBinding(Util.Resolve(DataSource));
        }

        /// <summary>Asks NeedDataSource for the data and binds it again.</summary>
        public void Rebind()
        {
            NeedDataSource?.Invoke(this, new GridNeedDataSourceEventArgs());
            DataBind();
        }

        // The rows are rebuilt on every postback (before the postback events), so the controls in them raise their events.
        protected override void OnLoad(EventArgs e)
        {
            base.OnLoad(e);
            if (!Page.IsPostBack) return;
            ReadFilters(Page.Request.Form);
            if (NeedDataSource != null) Rebind();
        }
        protected override void OnPreRender(EventArgs e)
        {
            if (!bound && (NeedDataSource != null || DataSource != null)) Rebind();
            base.OnPreRender(e);
        }

        protected override void PerformDataBinding(IEnumerable data)
        {
            bound = true;
            var rows = data.Cast<object>().ToList();
            if (AutoGenerateColumns && Columns.Count == 0 && rows.FirstOrDefault() is DataRowView first)
                foreach (DataColumn c in first.Row.Table.Columns)
                    Columns.Add(new GridBoundColumn { DataField = c.ColumnName, UniqueName = c.ColumnName, HeaderText = c.ColumnName, SortExpression = c.ColumnName, DataType = c.DataType });
            foreach (var f in filters)
            {
                var col = Columns.FirstOrDefault(c => c.UniqueName == f.Key);
                if (col?.Field != null) rows = rows.Where(r => Matches(DataBinder.Eval(r, col.Field), f.Value[0], f.Value[1])).ToList();
            }
            IOrderedEnumerable<object> sorted = null;
            foreach (var s in MasterTableView.SortExpressions.Where(s => s.SortOrder != GridSortOrder.None))
            {
                Func<object, object> key = r => DataBinder.Eval(r, s.FieldName);
                bool desc = s.SortOrder == GridSortOrder.Descending;
                sorted = sorted == null ? (desc ? rows.OrderByDescending(key, ValueComparer.Instance) : rows.OrderBy(key, ValueComparer.Instance))
                                        : (desc ? sorted.ThenByDescending(key, ValueComparer.Instance) : sorted.ThenBy(key, ValueComparer.Instance));
            }
            if (sorted != null) rows = sorted.ToList();
            ItemCount = rows.Count;
            PageCount = AllowPaging ? Math.Max(1, (rows.Count + PageSize - 1) / PageSize) : 1;
            if (CurrentPageIndex >= PageCount) CurrentPageIndex = PageCount - 1;
            if (CurrentPageIndex < 0) CurrentPageIndex = 0;
            if (AllowPaging) rows = rows.Skip(CurrentPageIndex * PageSize).Take(PageSize).ToList();
            MasterTableView.Build(rows);
        }

        // ---- sorting, paging and filtering through postbacks to the grid ----
        internal string PostBackHref(string arg) => Page.ClientScript.GetPostBackClientHyperlink(this, arg);

        public void RaisePostBackEvent(string eventArgument)
        {
            if (eventArgument.StartsWith("Sort$")) Sort(eventArgument.Substring(5));
            else if (eventArgument.StartsWith("Page$")) Page_(eventArgument.Substring(5));
            else return;
            Rebind();
        }
        void Sort(string field)
        {
            var list = MasterTableView.SortExpressions;
            var s = list.FirstOrDefault(x => x.FieldName == field);
            var order = s == null ? GridSortOrder.Ascending : s.SortOrder == GridSortOrder.Ascending ? GridSortOrder.Descending : GridSortOrder.None;
            list.Clear();
            if (order != GridSortOrder.None) list.Add(new GridSortExpression { FieldName = field, SortOrder = order });
        }
        void Page_(string arg)
        {
            if (arg == "Next") CurrentPageIndex++;
            else if (arg == "Prev") CurrentPageIndex--;
            else if (int.TryParse(arg, out int n)) CurrentPageIndex = n;
        }

        internal string PagerHtml(GridPagerMode mode)
        {
            var sb = new System.Text.StringBuilder();
            void Link(string arg, string text) => sb.Append("<a href=\"").Append(HttpUtility.HtmlAttributeEncode(PostBackHref("Page$" + arg))).Append("\">").Append(text).Append("</a> ");
            if (CurrentPageIndex > 0) Link("Prev", "&lt; Prev");
            if (mode != GridPagerMode.NextPrev)
                for (int i = 0; i < PageCount; i++)
                    if (i == CurrentPageIndex) sb.Append("<span class=\"rgCurrentPage\">").Append(i + 1).Append("</span> ");
                    else Link(i.ToString(), (i + 1).ToString());
            if (CurrentPageIndex < PageCount - 1) Link("Next", "Next &gt;");
            sb.Append("<span class=\"rgInfoPart\">").Append(ItemCount).Append(" items in ").Append(PageCount).Append(" pages</span>");
            return sb.ToString();
        }

        string FilterName(GridColumn col) => UniqueID + IdSeparator + "flt" + IdSeparator + col.UniqueName;
        internal string FilterBoxHtml(GridColumn col, List<string> functions)
        {
            filters.TryGetValue(col.UniqueName ?? "", out var f);
            string post = col.AutoPostBackOnFilter ? " onchange=\"" + HttpUtility.HtmlAttributeEncode(Page.ClientScript.GetPostBackEventReference(this, "Filter")) + "\"" : "";
            var sb = new System.Text.StringBuilder("<input type=\"text\" name=\"").Append(FilterName(col)).Append("\" value=\"")
                .Append(HttpUtility.HtmlAttributeEncode(f?[0] ?? "")).Append("\"");
            if (!col.FilterControlWidth.IsEmpty) sb.Append(" style=\"width:").Append(col.FilterControlWidth).Append("\"");
            sb.Append(post).Append(" /><select name=\"").Append(FilterName(col)).Append(IdSeparator).Append("fn\"").Append(post).Append(">");
            foreach (var fn in functions)
                sb.Append("<option").Append(fn == (f?[1] ?? DefaultFunction(functions)) ? " selected=\"selected\"" : "").Append(">").Append(HttpUtility.HtmlEncode(fn)).Append("</option>");
            return sb.Append("</select>").ToString();
        }
        static string DefaultFunction(List<string> functions) => functions.Contains("Contains") ? "Contains" : functions.FirstOrDefault(f => f != "NoFilter") ?? "NoFilter";

        internal void ClearFilters() { filters.Clear(); CurrentPageIndex = 0; }

        void ReadFilters(NameValueCollection form)
        {
            var functions = FilterMenu.Items.Select(m => m.Text).ToList();
            foreach (var col in Columns)
            {
                string v = form[FilterName(col)];
                if (v == null || col.UniqueName == null) continue;
                string fn = form[FilterName(col) + IdSeparator + "fn"] ?? DefaultFunction(functions);
                filters.TryGetValue(col.UniqueName, out var old);
                bool active = v != "" || fn.Contains("Empty") || fn.Contains("Null");
                if (!active || fn == "NoFilter") filters.Remove(col.UniqueName); else filters[col.UniqueName] = new[] { v, fn };
                if ((old?[0] ?? "") != (active ? v : "") || (old != null && old[1] != fn)) CurrentPageIndex = 0;
            }
        }

        bool Matches(object value, string text, string function)
        {
            bool isNull = value == null || value is DBNull;
            string s = isNull ? "" : Convert.ToString(value);
            var cmp = GroupingSettings.CaseSensitive ? StringComparison.CurrentCulture : StringComparison.CurrentCultureIgnoreCase;
            int Compare()
            {
                if (decimal.TryParse(s, out var a) && decimal.TryParse(text, out var b)) return a.CompareTo(b);
                if (DateTime.TryParse(s, out var da) && DateTime.TryParse(text, out var db)) return da.CompareTo(db);
                return string.Compare(s, text, cmp);
            }
            switch (function)
            {
                case "Contains": return s.IndexOf(text, cmp) >= 0;
                case "DoesNotContain": return s.IndexOf(text, cmp) < 0;
                case "StartsWith": return s.StartsWith(text, cmp);
                case "EndsWith": return s.EndsWith(text, cmp);
                case "EqualTo": return Compare() == 0;
                case "NotEqualTo": return Compare() != 0;
                case "GreaterThan": return Compare() > 0;
                case "LessThan": return Compare() < 0;
                case "GreaterThanOrEqualTo": return Compare() >= 0;
                case "LessThanOrEqualTo": return Compare() <= 0;
                case "IsEmpty": return s == "";
                case "NotIsEmpty": return s != "";
                case "IsNull": return isNull;
                case "NotIsNull": return !isNull;
                default: return true;
            }
        }

        protected override bool OnBubbleEvent(object source, EventArgs args)
        {
            if (!(args is GridCommandEventArgs e)) return false;
            ItemCommand?.Invoke(this, e);
            return true;
        }

        protected override object SaveViewState() =>
            new Triplet(base.SaveViewState(),
                MasterTableView.SortExpressions.Select(s => s.FieldName + "\n" + (int)s.SortOrder).ToArray(),
                filters.Select(f => f.Key + "\n" + f.Value[0] + "\n" + f.Value[1]).ToArray());
        protected override void LoadViewState(object state)
        {
            var t = (Triplet)state;
            base.LoadViewState(t.First);
            MasterTableView.SortExpressions.Clear();
            foreach (var a in ((string[])t.Second).Select(x => x.Split('\n')))
                MasterTableView.SortExpressions.Add(new GridSortExpression { FieldName = a[0], SortOrder = (GridSortOrder)int.Parse(a[1]) });
            filters.Clear();
            foreach (var a in ((string[])t.Third).Select(x => x.Split('\n'))) filters[a[0]] = new[] { a[1], a[2] };
        }

        protected override void RenderContents(HtmlTextWriter writer) => MasterTableView.RenderControl(writer);

        sealed class ValueComparer : IComparer<object>
        {
            public static readonly ValueComparer Instance = new ValueComparer();
            public int Compare(object x, object y)
            {
                bool nx = x == null || x is DBNull, ny = y == null || y is DBNull;
                if (nx || ny) return nx == ny ? 0 : nx ? -1 : 1;
                if (x.GetType() == y.GetType() && x is IComparable c) return c.CompareTo(y);
                return string.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture);
            }
        }
    }
}
