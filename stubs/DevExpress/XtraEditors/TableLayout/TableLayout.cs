// Stand-in for DevExpress DevExpress.XtraEditors.TableLayout (not served by any registry): called members only, on Windows Forms.
namespace DevExpress.XtraEditors.TableLayout
{
	public enum TableDefinitionLengthType { Pixel, Star, Auto }
	public class TableDefinitionLength
	{
		public double Value { get; set; } = 1;
		public TableDefinitionLengthType Type { get; set; } = TableDefinitionLengthType.Star;
	}
	public class TableColumnDefinition
	{
		public TableDefinitionLength Length { get; } = new TableDefinitionLength();
	}
	public class TableRowDefinition
	{
		public TableDefinitionLength Length { get; } = new TableDefinitionLength();
	}
	public class TableSpan
	{
		public int RowIndex { get; set; }
		public int ColumnIndex { get; set; }
		public int RowSpan { get; set; } = 1;
		public int ColumnSpan { get; set; } = 1;
	}
}
