/*
 * A slide element that draws an image stretched to fill its bounds, with a reset size equal to the
 * image's own size. It hides the inherited text, font and fore-colour properties from the property
 * grid and from code completion, because none of them affects how it is drawn.
 */
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;

namespace C1.C1Flash.SlideDesigner
{
	public class UIImage : UIElement
	{
		private Image image;

		public UIImage(Rectangle rect, Image image):base(rect)
		{
			this.image = image;
		}

		/// <summary>
		/// ResetDefault uses this, so a reset restores the image's native pixel size; with no image
		/// it falls back to 2×2.
		/// </summary>
		public override Size DefaultSize
		{
			get 
			{
				if (this.image != null)
					return this.image.Size;
				return base.DefaultSize;
			}
		}

		public override void OnPaint(PaintEventArgs e)
		{
			// Stretches the image to the element's size when there is an image.
			if (this.image != null)
				e.Graphics.DrawImage(this.image, this.ClientRectangle);
			// The base call comes last, so the hatch frame is drawn over the image.
			base.OnPaint(e);
		}

		#region Private property
		[EditorBrowsable(EditorBrowsableState.Never)]
		[Browsable(false)]
		public override Font Font
		{
			get {return base.Font;}
			set {base.Font = value;}
		}

		[EditorBrowsable(EditorBrowsableState.Never)]
		[Browsable(false)]
		public override string Text
		{
			get {return base.Text;}
			set {base.Text = value;}
		}

		[EditorBrowsable(EditorBrowsableState.Never)]
		[Browsable(false)]
		public override Color ForeColor
		{
			get {return base.ForeColor;}
			set {base.ForeColor = value;}
		}
		#endregion
	}
}
