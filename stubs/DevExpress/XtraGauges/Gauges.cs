// Stand-in for DevExpress DevExpress.XtraGauges (not served by any registry): called members only, on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.XtraGauges.Base;
using DevExpress.XtraGauges.Core.Base;
using DevExpress.XtraGauges.Core.Drawing;
using DevExpress.XtraGauges.Core.Model;
using DevExpress.XtraGauges.Win.Gauges.Linear;

namespace DevExpress.XtraGauges.Base
{
	public interface IGauge { }
}

namespace DevExpress.XtraGauges.Core.Base
{
	public struct PointF2D
	{
		public PointF2D(float x, float y) { X = x; Y = y; }
		public float X { get; set; }
		public float Y { get; set; }
	}
	public struct FactorF2D
	{
		public FactorF2D(float xFactor, float yFactor) { XFactor = xFactor; YFactor = yFactor; }
		public float XFactor { get; set; }
		public float YFactor { get; set; }
	}
}

namespace DevExpress.XtraGauges.Core.Drawing
{
	/// <summary>A brush given as "Color:#RRGGBB" or "Color:Name".</summary>
	public class SolidBrushObject
	{
		public SolidBrushObject(string data)
		{
			var s = (data ?? "").Trim();
			if (s.StartsWith("Color:", StringComparison.OrdinalIgnoreCase)) s = s.Substring(6);
			try { Color = s.StartsWith("#") ? Color.FromArgb(int.Parse("FF" + s.Substring(1).PadLeft(6, '0').Substring(0, 6), NumberStyles.HexNumber)) : Color.FromName(s); }
			catch (FormatException) { Color = Color.Empty; }
		}
		public Color Color { get; }
	}
	public class ComplexShader
	{
		public ComplexShader(string data) { Data = data; }
		public string Data { get; }
	}
	public class BaseShapeAppearance
	{
		public SolidBrushObject BorderBrush { get; set; }
		public SolidBrushObject ContentBrush { get; set; }
		public SolidBrushObject Brush { get; set; }
		public float Width { get; set; }
	}
	public class TextSpecAppearance
	{
		public DevExpress.Drawing.DXFont DXFont { get; set; }
		public SolidBrushObject TextBrush { get; set; }
	}
}

namespace DevExpress.XtraGauges.Core.Model
{
	public enum ScaleOrientation { Horizontal, Vertical }
	public enum MarkerPointerShapeType { Default = 0, Triangle = 1 }
	public enum TickmarkShapeType { Default = 0 }
	public enum LabelOrientation { Default = 0 }
	public interface IRange { }
	public class LinearScaleRange : IRange
	{
		public string Name { get; set; }
		public float StartValue { get; set; }
		public float EndValue { get; set; }
		public float StartThickness { get; set; }
		public float EndThickness { get; set; }
		public float ShapeOffset { get; set; }
		public BaseShapeAppearance AppearanceRange { get; } = new BaseShapeAppearance();
	}
	public class MajorTickmark
	{
		public string FormatString { get; set; }
		public float ShapeOffset { get; set; }
		public FactorF2D ShapeScale { get; set; }
		public TickmarkShapeType ShapeType { get; set; }
		public bool ShowText { get; set; } = true;
		public bool ShowTick { get; set; } = true;
		public float TextOffset { get; set; }
		public LabelOrientation TextOrientation { get; set; }
	}
}

namespace DevExpress.XtraGauges.Win.Base
{
	public class LabelComponent : Component, ISupportInitialize
	{
		public string Name { get; set; }
		public string Text { get; set; }
		public int ZOrder { get; set; }
		public DevExpress.XtraGauges.Core.Drawing.TextSpecAppearance AppearanceText { get; } = new DevExpress.XtraGauges.Core.Drawing.TextSpecAppearance();
		public void BeginInit() { }
		public void EndInit() { }
	}
}

namespace DevExpress.XtraGauges.Win.Gauges.Linear
{
	/// <summary>A scale from MinValue to MaxValue with coloured ranges and a current Value.</summary>
	public class LinearScaleComponent : Component, ISupportInitialize
	{
		float value;
		internal LinearGauge Gauge;
		public string Name { get; set; }
		public float MinValue { get; set; }
		public float MaxValue { get; set; } = 100;
		public float Value { get => value; set { this.value = Math.Max(MinValue, Math.Min(MaxValue, value)); Gauge?.Owner?.Invalidate(); } }
		public int MajorTickCount { get; set; }
		public int MinorTickCount { get; set; }
		public PointF2D StartPoint { get; set; }
		public PointF2D EndPoint { get; set; }
		public MajorTickmark MajorTickmark { get; } = new MajorTickmark();
		public MajorTickmark MinorTickmark { get; } = new MajorTickmark();
		public BaseShapeAppearance AppearanceMajorTickmark { get; } = new BaseShapeAppearance();
		public BaseShapeAppearance AppearanceMinorTickmark { get; } = new BaseShapeAppearance();
		public BaseShapeAppearance AppearanceScale { get; } = new BaseShapeAppearance();
		public TextSpecAppearance AppearanceTickmarkText { get; } = new TextSpecAppearance();
		public List<IRange> Ranges { get; } = new List<IRange>();
		public void BeginInit() { }
		public void EndInit() { }
	}
	public class LinearScaleMarkerComponent : Component, ISupportInitialize
	{
		public string Name { get; set; }
		public LinearScaleComponent LinearScale { get; set; }
		public ComplexShader Shader { get; set; }
		public float ShapeOffset { get; set; }
		public FactorF2D ShapeScale { get; set; }
		public MarkerPointerShapeType ShapeType { get; set; }
		public int ZOrder { get; set; }
		public void BeginInit() { }
		public void EndInit() { }
	}
	public class ScaleList : List<LinearScaleComponent>
	{
		readonly LinearGauge owner;
		internal ScaleList(LinearGauge owner) { this.owner = owner; }
		public new void AddRange(IEnumerable<LinearScaleComponent> scales) { foreach (var s in scales) { s.Gauge = owner; Add(s); } }
	}
	public class LinearGauge : Component, IGauge, ISupportInitialize
	{
		public LinearGauge() { Scales = new ScaleList(this); }
		internal Control Owner;
		public string Name { get; set; }
		public DevExpress.Utils.DefaultBoolean AutoSize { get; set; }
		public Rectangle Bounds { get; set; }
		public ScaleOrientation Orientation { get; set; }
		public ScaleList Scales { get; }
		public List<LinearScaleMarkerComponent> Markers { get; } = new List<LinearScaleMarkerComponent>();
		public void BeginInit() { }
		public void EndInit() { }
	}
}

namespace DevExpress.XtraGauges.Win
{
	public class GaugeCollection : List<IGauge>
	{
		readonly GaugeControl owner;
		internal GaugeCollection(GaugeControl owner) { this.owner = owner; }
		public new void AddRange(IEnumerable<IGauge> gauges) { foreach (var g in gauges) { if (g is LinearGauge l) l.Owner = owner; Add(g); } owner.Invalidate(); }
	}
	/// <summary>Shows its linear gauges as a horizontal bar: coloured ranges and a marker at the scale's value.</summary>
	public class GaugeControl : Control, ISupportInitialize
	{
		public GaugeControl() { Gauges = new GaugeCollection(this); DoubleBuffered = true; }
		public GaugeCollection Gauges { get; }
		public bool AutoLayout { get; set; }
		public void BeginInit() { }
		public void EndInit() { Invalidate(); }
		/// <summary>
		/// This stub draws each linear gauge as one horizontal bar across the control, ignoring the
		/// gauge's Bounds and Orientation, the tick marks, labels and the Markers list. It draws a
		/// black triangle at the scale's Value in place of the marker, while the real control
		/// renders full gauges.
		/// </summary>
		protected override void OnPaint(PaintEventArgs e)
		{
			base.OnPaint(e);
			foreach (var g in Gauges)
			{
				if (!(g is LinearGauge lg)) continue;
				foreach (var s in lg.Scales)
				{
					float span = s.MaxValue - s.MinValue;
					if (span <= 0) continue;
					var r = new RectangleF(8, Height / 2f - 6, Width - 16, 12);
					foreach (var ir in s.Ranges)
					{
						if (!(ir is LinearScaleRange rg)) continue;
						var c = rg.AppearanceRange.ContentBrush?.Color ?? Color.Gray;
						using (var b = new SolidBrush(c))
							e.Graphics.FillRectangle(b, r.X + r.Width * (rg.StartValue - s.MinValue) / span, r.Y, r.Width * (rg.EndValue - rg.StartValue) / span, r.Height);
					}
					float x = r.X + r.Width * (s.Value - s.MinValue) / span;
					e.Graphics.FillPolygon(Brushes.Black, new[] { new PointF(x, r.Y - 1), new PointF(x - 6, r.Y - 11), new PointF(x + 6, r.Y - 11) });
				}
			}
		}
	}
}
