// Stand-in for DevExpress DevExpress.XtraDataLayout (not served by any registry): called members only, on Windows Forms.
namespace DevExpress.XtraDataLayout
{
	/// <summary>A layout control bound to a data source (the bound editors carry their own bindings).</summary>
	public class DataLayoutControl : XtraLayout.LayoutControl
	{
		public object DataSource { get; set; }
		public string DataMember { get; set; }
	}
}
