using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using C1.C1Flash.SlideDesigner;
using C1.Util.Localization;

namespace C1.C1Flash
{
	#region Entity Class

	/// <summary>
	/// Represents an entity (button, static text, etc.) in a slide.
	/// </summary>
	[TypeConverter(typeof(C1.C1Flash.SlideDesigner.GenericTypeConverter)), Serializable]
	public partial class Entity
	{
		private Point m_location;
		private Size m_size;
		private bool m_visible;

		/// <summary>
		/// Gets or sets whether the entity is visible.
		/// </summary>
		public virtual bool Visible
		{
			get { return m_visible; }
			set { m_visible = value; }
		}

		/// <summary>
		/// Gets or sets the location of the entity.
		/// </summary>
		public virtual Point Location
		{
			get { return m_location; }
			set { m_location = value; }
		}

		/// <summary>
		/// Gets or sets the size of the entity.
		/// </summary>
		public virtual Size Size
		{
			get { return m_size; }
			set 
			{
				// Both width and height must be at least 1. Zero is rejected along with negative
				// values.
				if (value.Width <= 0 || value.Height <= 0)
				{
					throw new ArgumentOutOfRangeException("Size", Res.GetString("Value can not be less than zero."));
				}
				
				m_size = value;
			}
		}
	}

	#endregion

	#region StaticText Class

	/// <summary>
	/// Represents a static text in our slide.
	/// </summary> 
	[TypeConverter(typeof(C1.C1Flash.SlideDesigner.GenericTypeConverter)), Serializable]
	public class StaticText : Entity
	{
		private string m_text;
		private Font m_font;
		private Color m_foreColor;
		
		/// <summary>
		/// Initializes a new instance of the StaticText class.
		/// </summary>
		/// <param name="text">The content of the text.</param>
		public StaticText(string text)
		{
			m_text = text;
		}

		/// <summary>
		/// Initializes a new instance of the StaticText class.
		/// </summary>
		/// <param name="text">The content of the text.</param>
		/// <param name="location">The location of the static text.</param>
		/// <param name="size">The size of the static text.</param>
		public StaticText(string text, Point location, Size size)
			: base(location, size)
		{
			m_text = text;
		}

		/// <summary>
		/// Gets or sets the content of the text.
		/// </summary>
		public virtual string Text
		{
			get { return m_text; }
			set { m_text = value; }
		}

		/// <summary>
		/// Gets or sets the font of the text.
		/// </summary>
		public virtual Font Font
		{
			// An unset font falls back to the Windows Forms default font each time it is read. The
			// default is never stored in the field.
			get { return m_font == null? Control.DefaultFont: m_font; }
			set { m_font = value; }
		}

		/// <summary>
		/// Gets or sets the foreground color of the text.
		/// </summary>
		public virtual Color ForeColor
		{
			// Color.Empty means the color is unset and reads as the default text color. An
			// explicit Empty cannot be stored as its own value.
			get { return m_foreColor == Color.Empty? Control.DefaultForeColor: m_foreColor; }
			set { m_foreColor = value; }
		}
	} 
	#endregion
	
	#region PageNumber Class

	/// <summary>
	/// Represents a page number in our slide.
	/// </summary>
	[TypeConverter(typeof(C1.C1Flash.SlideDesigner.GenericTypeConverter)), Serializable]
	public class PageNumber : StaticText
	{
		/// <summary>
		/// These fields are hidden by the ones inherited from StaticText. Font and ForeColor still
		/// read the base fields.
		/// </summary>
		private Font m_font;
		private Color m_bgColor;

		/// <summary>
		/// Initializes a new instance of the PageNumber class.
		/// </summary>
		public PageNumber() : base("")
		{
		}

		/// <summary>
		/// Initializes a new instance of the PageNumber class.
		/// </summary>
		/// <param name="location">The location of the page number.</param>
		/// <param name="size">The size of the page number.</param>
		public PageNumber(Point location, Size size)
			: base("", location, size)
		{
		}

		/// <summary> 
		/// Hide non-relevant members from the property browser.
		/// </summary>
		[Browsable(false), EditorBrowsable(EditorBrowsableState.Never)]
		[DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
		public override string Text
		{
			// The text is hidden and not serialized because CreatePageNumber writes the page index
			// instead of this value.
			get
			{
				return base.Text;
			}
			set
			{
				base.Text = value;
			}
		}
	} 

	#endregion
}
