/*
 * A slide element that draws text with its font and fore colour inside a dotted border. When
 * AutoSize is on, its size follows the measured text. Changes to text, font and AutoSize, and
 * attaching to an editor, all go through UpdateAutoSize, which resizes through the base Size
 * setter and so notifies the editor.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;
using System.Drawing.Drawing2D;
using C1.Util.Localization;

namespace C1.C1Flash.SlideDesigner
{
	public class UIText : UIElement
	{
		private bool autoSize = false;
		
		public UIText(Rectangle rect, string text):base(rect)
		{
			// This raises OnTextChanged, but autoSize is still false at that point, so the given
			// rectangle is kept.
			this.Text = text;
		}

		#region Private and Virtual Property
		[Browsable(false)]
		[C1.Util.Localization.Description("Gets or sets the value determines whether the UI element resize itself automatically base on its content.")]
		public virtual bool AutoSize
		{
			get {return this.autoSize;}
			set 
			{
				if (value != this.autoSize)
				{
					this.autoSize = value;
					this.UpdateAutoSize();
				}
			}
		}

		[Browsable(false)]
		[C1.Util.Localization.Description("Gets or sets the visibility of the UI element.")]
		public override bool Visible
		{
			get {return base.Visible;}
			set {base.Visible = value;}
		}
		#endregion

		#region Private Function
		/// <summary>
		/// The Size assignment goes through the base setter, so a real change calls the editor's
		/// OnElementChanged and UpdateLayout.
		/// </summary>
		private void UpdateAutoSize()
		{
			if (this.autoSize)
				this.Size = DefaultSize;
		}
		#endregion

		#region Protected Function
		protected override void OnTextChanged(EventArgs e)
		{
			base.OnTextChanged (e);
			UpdateAutoSize();
		}

		protected override void OnFontChanged(EventArgs e)
		{
			base.OnFontChanged (e);
			UpdateAutoSize();
			this.Refresh();
		}

		protected override void OnForeColorChanged(EventArgs e)
		{
			base.OnForeColorChanged (e);
			this.Refresh();
		}
		#endregion

		#region Public Function
		/// <summary>
		/// Until the element is attached, or while the text is empty, no window is available to
		/// measure with, so the base 2×2 is returned. A measured 37.6×15.2 truncates and gains
		/// padding: 37+4 = 41 wide and 15+2 = 17 high.
		/// </summary>
		public override Size DefaultSize
		{
			get 
			{
				string text = this.Text;
				if (text == null || text.Length == 0)
					return base.DefaultSize;
				if (this.slide == null)
					return base.DefaultSize;
				Graphics graphics = Graphics.FromHwnd(this.slide.Handle);
				SizeF textSize = graphics.MeasureString(text, this.Font);
				graphics.Dispose();
				return new Size((int)textSize.Width + 4, (int)textSize.Height + 2);
			}
		}

		/// <summary>
		/// Measurement needs the editor's window, so the size is recomputed here once slide has
		/// been set.
		/// </summary>
		public override void OnAttached()
		{
			UpdateAutoSize();
		}

		public override void OnPaint(PaintEventArgs e)
		{
			Rectangle rect = this.ClientRectangle;
			string text = this.Text;
			if (text != null && text.Length != 0)
			{
				SolidBrush brush = new SolidBrush(this.ForeColor);
				e.Graphics.DrawString(text, this.Font, brush, this.ClientRectangle, StringFormat.GenericDefault);
				brush.Dispose();
			}
			// DrawRectangle covers width+1 by height+1 pixels, so one is taken off each side to
			// keep the right and bottom edges inside the element.
			rect.Width -= 1;
			rect.Height -= 1;
			Pen pen = new Pen(Color.Black, 1);
			pen.DashStyle = DashStyle.Dot;
			e.Graphics.DrawRectangle(pen, rect);
			pen.Dispose();
			
			base.OnPaint(e);
		}
		#endregion
	}
}
