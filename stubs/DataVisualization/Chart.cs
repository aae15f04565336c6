// Stand-in of the chart control of System.Windows.Forms.DataVisualization: the members that
// ResUsePieChart uses. Not the library itself. It draws its titles, a legend and the pie of each
// series, with the "#VALX" and "#PERCENT{format}" keywords in labels and legend texts.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Text.RegularExpressions;

namespace System.Windows.Forms.DataVisualization.Charting
{
  public enum Docking { Top, Right, Bottom, Left }
  public enum SeriesChartType { Pie }

  public class ChartArea3DStyle { public bool Enable3D { get; set; } }

  public class ChartArea
  {
    public string Name { get; set; }
    public Color BackColor { get; set; }
    /// <summary>
    /// Enable3D is never read: this stub always draws a flat pie, unlike the library, which draws
    /// the pie in 3D when it is set.
    /// </summary>
    public ChartArea3DStyle Area3DStyle { get; } = new ChartArea3DStyle();
  }

  public class Legend
  {
    public string Name { get; set; }
    public Font Font { get; set; } = Control.DefaultFont;
    public Color ForeColor { get; set; } = Color.Black;
    public Color BackColor { get; set; }
    public bool IsTextAutoFit { get; set; }
    /// <summary>
    /// Docking is stored but never read: OnPaint stacks the legend entries at the left, above the
    /// pie, while the library places the legend at the docked edge, at the right by default.
    /// </summary>
    public Docking Docking { get; set; } = Docking.Right;
  }

  public class Title
  {
    public string Text { get; set; }
    public Font Font { get; set; } = Control.DefaultFont;
    public Color ForeColor { get; set; } = Color.Black;
    public Color BackColor { get; set; }
    public Color BorderColor { get; set; }
  }

  public class DataPoint
  {
    public object XValue { get; set; }
    public double YValue { get; set; }
  }

  public class Series
  {
    public Series() { }
    public Series(string name) { Name = name; }
    public string Name { get; set; }
    public string ChartArea { get; set; }
    public string Legend { get; set; }
    public string Label { get; set; } = "";
    public string LegendText { get; set; } = "";
    public SeriesChartType ChartType { get; set; }
    public DataPointCollection Points { get; } = new DataPointCollection();

    // "#VALX" gives the point's X value, "#PERCENT{fmt}" (or "#PERCENT") its share of the total.
    internal string Format(string text, DataPoint p)
    {
      double total = Points.Sum(q => q.YValue);
      text = Regex.Replace(text, @"#PERCENT(\{([^}]*)\})?", m =>
        (total == 0 ? 0 : p.YValue / total).ToString(m.Groups[2].Success ? m.Groups[2].Value : "P"));
      return text.Replace("#VALX", Convert.ToString(p.XValue));
    }
  }

  public class DataPointCollection : Collection<DataPoint>
  {
    public int AddXY(object xValue, object yValue)
    {
      Add(new DataPoint { XValue = xValue, YValue = Convert.ToDouble(yValue) });
      return Count - 1;
    }
  }

  public class NamedCollection<T> : Collection<T>
  {
    readonly Func<T, string> name;
    internal NamedCollection(Func<T, string> name) { this.name = name; }
    public T this[string key] => this.First(e => name(e) == key);
  }

  // Any change of the series or titles redraws the chart.
  public class SeriesCollection : NamedCollection<Series>
  {
    readonly Control owner;
    internal SeriesCollection(Control owner) : base(e => e.Name) { this.owner = owner; }
    protected override void InsertItem(int index, Series item) { base.InsertItem(index, item); owner.Invalidate(); }
    protected override void ClearItems() { base.ClearItems(); owner.Invalidate(); }
    public Series Add(string name)
    {
      var s = new Series(name);
      Add(s);
      return s;
    }
  }

  public class TitleCollection : Collection<Title>
  {
    readonly Control owner;
    internal TitleCollection(Control owner) { this.owner = owner; }
    protected override void InsertItem(int index, Title item) { base.InsertItem(index, item); owner.Invalidate(); }
    protected override void ClearItems() { base.ClearItems(); owner.Invalidate(); }
    public Title Add(string text)
    {
      var t = new Title { Text = text };
      Add(t);
      return t;
    }
  }

  public class Chart : Control, ISupportInitialize
  {
    public NamedCollection<ChartArea> ChartAreas { get; } = new NamedCollection<ChartArea>(a => a.Name);
    public NamedCollection<Legend> Legends { get; } = new NamedCollection<Legend>(l => l.Name);
    public SeriesCollection Series { get; }
    public TitleCollection Titles { get; }
    public Color BackImageTransparentColor { get; set; }
    public Color BackSecondaryColor { get; set; }

    /// <summary>
    /// These eight colours stand in for the library's default palette, so slice colours differ from
    /// those of the real control.
    /// </summary>
    static readonly Color[] Palette = { Color.SteelBlue, Color.Orange, Color.SeaGreen, Color.IndianRed,
      Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.SlateGray };

    public Chart()
    {
      Series = new SeriesCollection(this);
      Titles = new TitleCollection(this);
      SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
    }

    public void BeginInit() { }
    public void EndInit() { Invalidate(); }

    protected override void OnPaint(PaintEventArgs e)
    {
      base.OnPaint(e);
      var g = e.Graphics;
      var area = new RectangleF(0, 0, Width, Height);
      foreach (var t in Titles)
      {
        var h = g.MeasureString(t.Text, t.Font, Width).Height + 4;
        var r = new RectangleF(0, area.Top, Width, h);
        using (var back = new SolidBrush(t.BackColor)) g.FillRectangle(back, r);
        using (var fore = new SolidBrush(t.ForeColor))
          g.DrawString(t.Text, t.Font, fore, r, new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center });
        area = RectangleF.FromLTRB(0, r.Bottom, Width, Height);
      }
      // ChartType and the series' ChartArea are never read: every series with points is drawn as a
      // pie below the previous one, while the library draws each series by its chart type in its
      // named chart area.
      foreach (var s in Series.Where(s => s.Points.Count > 0))
      {
        var legend = Legends.FirstOrDefault(l => l.Name == s.Legend) ?? Legends.FirstOrDefault();
        if (legend != null)
        {
          using (var fore = new SolidBrush(legend.ForeColor))
            for (int i = 0; i < s.Points.Count; i++)
            {
              var text = s.Format(string.IsNullOrEmpty(s.LegendText) ? "#VALX" : s.LegendText, s.Points[i]);
              var h = g.MeasureString(text, legend.Font).Height;
              using (var b = new SolidBrush(Palette[i % Palette.Length])) g.FillRectangle(b, 4, area.Top + 2, h - 4, h - 4);
              g.DrawString(text, legend.Font, fore, h + 2, area.Top);
              area = RectangleF.FromLTRB(0, area.Top + h, Width, Height);
            }
        }
        float d = Math.Max(0, Math.Min(area.Width, area.Height) - 8);
        var pie = new RectangleF(area.Left + (area.Width - d) / 2, area.Top + (area.Height - d) / 2, d, d);
        double total = s.Points.Sum(p => p.YValue);
        float start = -90;
        for (int i = 0; i < s.Points.Count && total > 0 && d > 0; i++)
        {
          float sweep = (float)(360 * s.Points[i].YValue / total);
          using (var b = new SolidBrush(Palette[i % Palette.Length])) g.FillPie(b, pie.X, pie.Y, pie.Width, pie.Height, start, sweep);
          double mid = (start + sweep / 2) * Math.PI / 180;
          var label = s.Format(s.Label, s.Points[i]);
          var size = g.MeasureString(label, Font);
          g.DrawString(label, Font, Brushes.White, pie.X + d / 2 + (float)(Math.Cos(mid) * d / 3) - size.Width / 2,
            pie.Y + d / 2 + (float)(Math.Sin(mid) * d / 3) - size.Height / 2);
          start += sweep;
        }
      }
    }
  }
}
