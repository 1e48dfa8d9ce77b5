// Stand-in for DevExpress DevExpress.XtraCharts (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraCharts
{
	public enum ViewType { Bar, Line, Pie, Funnel }
	public enum FunnelSeriesLabelPosition { LeftColumn, Left, Center, Right, RightColumn }

	public class SeriesPoint
	{
		public SeriesPoint(object argument, double[] values) { Argument = argument; Values = values; }
		public object Argument { get; }
		public double[] Values { get; }
	}
	public class SeriesPointCollection : List<SeriesPoint> { }
	public class SeriesTitle { public string Text { get; set; } }
	public class SeriesTitleCollection : List<SeriesTitle> { }

	public class SeriesViewBase { }
	public class FunnelSeriesView : SeriesViewBase
	{
		public SeriesTitleCollection Titles { get; } = new SeriesTitleCollection();
		public bool HeightToWidthRatioAuto { get; set; } = true;
		public double HeightToWidthRatio { get; set; } = 1;
		public int PointDistance { get; set; }
	}
	public class SeriesLabelBase { public string TextPattern { get; set; } }
	public class FunnelSeriesLabel : SeriesLabelBase { public FunnelSeriesLabelPosition Position { get; set; } }

	public class Series
	{
		public Series() : this("", ViewType.Bar) { }
		public Series(string name, ViewType viewType)
		{
			Name = name;
			View = viewType == ViewType.Funnel ? new FunnelSeriesView() : new SeriesViewBase();
			Label = viewType == ViewType.Funnel ? new FunnelSeriesLabel() : new SeriesLabelBase();
		}
		public string Name { get; set; }
		public SeriesViewBase View { get; }
		public SeriesLabelBase Label { get; }
		public SeriesPointCollection Points { get; } = new SeriesPointCollection();

		/// <summary>A point's label from the pattern: {A} argument, {V} value, {VP:p0} share of the total.</summary>
		internal string LabelText(SeriesPoint p)
		{
			double total = Points.Sum(x => x.Values.Length > 0 ? x.Values[0] : 0), v = p.Values.Length > 0 ? p.Values[0] : 0;
			var s = string.IsNullOrEmpty(Label.TextPattern) ? "{A}: {V}" : Label.TextPattern;
			s = System.Text.RegularExpressions.Regex.Replace(s, @"\{VP(:([^}]*))?\}", m => (total == 0 ? 0 : v / total).ToString(m.Groups[2].Success ? m.Groups[2].Value : "p0"));
			return s.Replace("{A}", Convert.ToString(p.Argument)).Replace("{V}", v.ToString());
		}
	}
	public class SeriesCollection : DevExpress.Utils.OwnedList<Series>
	{
		readonly Control owner;
		internal SeriesCollection(Control owner) { this.owner = owner; }
		protected override void Changed() { owner.Invalidate(); }
	}
	public class Legend { public DefaultBoolean Visibility { get; set; } }

	/// <summary>Draws each series' points as centred bars (a funnel), widest first, with their labels.</summary>
	public class ChartControl : Control, ISupportInitialize
	{
		public ChartControl() { Series = new SeriesCollection(this); DoubleBuffered = true; BackColor = Color.White; }
		public SeriesCollection Series { get; }
		public Series[] SeriesSerializable { get => Series.ToArray(); set { Series.Clear(); if (value != null) Series.AddRange(value); } }
		public Legend Legend { get; } = new Legend();
		public void BeginInit() { }
		public void EndInit() { }
		protected override void OnResize(EventArgs e) { base.OnResize(e); Invalidate(); }
		/// <summary>
		/// Only the first series is drawn, as one centred bar per point down the control whatever
		/// its view type, and the legend is not drawn at all; a DevExpress ChartControl draws every
		/// series in its own view, with a legend.
		/// </summary>
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			var s = Series.FirstOrDefault();
			if (s == null || s.Points.Count == 0) return;
			double max = s.Points.Max(p => p.Values.Length > 0 ? p.Values[0] : 0);
			var title = (s.View as FunnelSeriesView)?.Titles.FirstOrDefault()?.Text;
			float top = 4;
			if (!string.IsNullOrEmpty(title)) { e.Graphics.DrawString(title, Font, Brushes.Black, 4, top); top += Font.Height + 4; }
			float area = Width * 0.6f, h = (Height - top - 4) / (float)s.Points.Count;
			for (int i = 0; i < s.Points.Count; i++)
			{
				var p = s.Points[i];
				float w = max <= 0 ? 0 : (float)(area * (p.Values.Length > 0 ? p.Values[0] : 0) / max);
				var r = new RectangleF(4 + (area - w) / 2, top + i * h + 1, Math.Max(w, 1), Math.Max(h - 2, 1));
				e.Graphics.FillRectangle(Brushes.SteelBlue, r);
				e.Graphics.DrawString(s.LabelText(p), Font, Brushes.Black, area + 10, r.Y + (r.Height - Font.Height) / 2);
			}
		}
	}
}
