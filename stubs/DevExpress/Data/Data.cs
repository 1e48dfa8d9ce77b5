// Stand-in for DevExpress DevExpress.Data (not served by any registry): called members only, on Windows Forms.
using System;
using System.ComponentModel;

namespace DevExpress.Data
{
	public enum ColumnSortOrder { None, Ascending, Descending }
	public enum UnboundColumnType { Bound, Integer, Decimal, DateTime, String, Boolean, Object }
	public enum SummaryItemType { Sum, Min, Max, Count, Average, Custom, None }

	public class SelectionChangedEventArgs : EventArgs
	{
		public SelectionChangedEventArgs() : this(CollectionChangeAction.Refresh, int.MinValue) { }
		public SelectionChangedEventArgs(CollectionChangeAction action, int controllerRow) { Action = action; ControllerRow = controllerRow; }
		public CollectionChangeAction Action { get; }
		public int ControllerRow { get; }
	}
	public delegate void SelectionChangedEventHandler(object sender, SelectionChangedEventArgs e);

	public static class CurrencyDataController
	{
		public static bool DisableThreadingProblemsDetection { get; set; }
	}
}

namespace DevExpress.Data.Filtering
{
	public enum FilterCondition { Default, Contains, StartsWith, Like, Equals }

	/// <summary>A filter criterion kept as its text.</summary>
	public abstract class CriteriaOperator
	{
		/// <summary>
		/// The text is kept unparsed and the parameters are ignored, unlike DevExpress, which
		/// parses the criteria into an operator tree and fills its ? placeholders from the
		/// parameters.
		/// </summary>
		public static CriteriaOperator Parse(string criteria, params object[] parameters) => new OperandValue(criteria);
		public static string ToString(CriteriaOperator op) => op?.ToString() ?? "";
	}
	public class OperandValue : CriteriaOperator
	{
		public OperandValue(object value) { Value = value; }
		public object Value { get; }
		public override string ToString() => Convert.ToString(Value);
	}
}
