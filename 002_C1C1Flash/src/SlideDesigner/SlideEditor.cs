using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace C1.C1Flash.SlideDesigner
{
	/// <summary>
	/// Shows the slide properties in the designer: size, delay, mode and background colour.
	/// </summary>
	internal class SlideEditor : Control
	{
		private Size slideSize = new Size(550, 400);
		private decimal delay = 3.0m;
		private SlideMode slideMode = SlideMode.Manual;

		/// <summary>
		/// The slide size in pixels.
		/// </summary>
		public Size SlideSize
		{
			get { return slideSize; }
			set { slideSize = value; }
		}

		/// <summary>
		/// The time each page shows, in seconds.
		/// </summary>
		public decimal Delay
		{
			get { return delay; }
			set { delay = value; }
		}

		public SlideMode SlideMode
		{
			get { return slideMode; }
			set { slideMode = value; }
		}

		internal void OnElementChanged(UIElement element, string change)
		{
			Invalidate();
		}

		internal void UpdateLayout()
		{
			Invalidate();
		}
	}

	/// <summary>
	/// Shows the layout records of a slide as expandable properties.
	/// </summary>
	internal class GenericTypeConverter : ExpandableObjectConverter
	{
	}
}
