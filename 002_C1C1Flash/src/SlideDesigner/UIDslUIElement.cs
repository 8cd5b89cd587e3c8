/*
 * A slide editor holds UIElement objects, and UIElementCollection stores them. An element keeps
 * its bounds, visibility, text, font and fore colour. Once the collection links an element to its
 * editor through the slide field, changes to bounds or visibility call the editor's
 * OnElementChanged and then UpdateLayout. A null font and an empty fore colour mean the value
 * comes from the editor's own font and fore colour, or from the WinForms control defaults when the
 * element is not attached. Subclasses draw in OnPaint using coordinates relative to the element,
 * through ClientRectangle. They react to attach and removal through OnAttached and OnRemoved.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using System.Collections; 
using System.Drawing.Design;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;

namespace C1.C1Flash.SlideDesigner
{
	public class UIElement
	{
		#region Private Variable
		private Rectangle bounds;
		private bool visible = true;
		private Font font = null;
		private string text = "element";
		private Color foreColor = Color.Empty;
		/// <summary>
		/// Set and cleared only by UIElementCollection; while it is null, changes update the
		/// element's own state but notify nothing.
		/// </summary>
		internal C1.C1Flash.SlideDesigner.SlideEditor slide;
		/// <summary>
		/// When true, OnPaint draws a 3-pixel hatched frame around the element.
		/// </summary>
		internal bool drawHatch = false;
		/// <summary>
		/// A brush shared by every element; it starts null, so it must be assigned before any
		/// element paints with drawHatch set.
		/// </summary>
		internal static HatchBrush hatchBrush = null;

		private EventHandler fontChanged;
		private EventHandler textChanged;
		private EventHandler foreColorChanged;
		#endregion

		#region Public Event
		public event EventHandler FontChanged
		{
			add
			{
				fontChanged += value;
			}
			remove
			{
				fontChanged -= value;
			}
		}
		public event EventHandler TextChanged
		{
			add
			{
				textChanged += value;
			}
			remove
			{
				textChanged -= value;
			}
		}
		public event EventHandler ForeColorChanged
		{
			add
			{
				foreColorChanged += value;
			}
			remove
			{
				foreColorChanged -= value;
			}
		}  
		#endregion

		#region Constructors
		public UIElement()
		{
			this.bounds = Rectangle.Empty;
		}

		public UIElement(Rectangle rect)
		{
			this.bounds = rect;
		}
		#endregion		
   
		#region Public Property
		/// <summary>
		/// Same size as bounds but with its origin at (0,0), so painting code works in the
		/// element's own coordinates.
		/// </summary>
		[Browsable(false)]
		public Rectangle ClientRectangle
		{
			get 
			{
				return new Rectangle(new Point(0, 0), this.bounds.Size);
			}
		}

		[Browsable(false)]
		public int Left
		{
			set 
			{
				Rectangle rect = this.bounds;
				rect.X = value;
				this.InternalSetRectangle(rect);
			}
			get {return this.bounds.Left;}
		}

		[Browsable(false)]
		public int Top
		{
			set 
			{
				Rectangle rect = this.bounds;
				rect.Y = value;
				this.InternalSetRectangle(rect);
			}
			get {return this.bounds.Top;}
		}

		[Browsable(false)]
		public int Right
		{
			get {return this.bounds.Right;}
		}

		[Browsable(false)]
		public int Bottom
		{
			get {return this.bounds.Bottom;}
		}

		/// <summary>
		/// Values of 0 or less throw; for example, setting Width to 0 leaves the bounds as they
		/// were.
		/// </summary>
		[Browsable(false)]
		public int Width
		{
			set 
			{
				if (value <= 0)
					throw new ArgumentOutOfRangeException(C1.Util.Localization.SR.S("Value that greater than 0 is valid."));
				Rectangle rect = this.bounds;
				rect.Width = value;
				this.SetSize(rect.Size, true);
			}
			get {return this.bounds.Width;}
		}

		[Browsable(false)]
		public int Height
		{
			set 
			{
				if (value <= 0)
					throw new ArgumentOutOfRangeException(C1.Util.Localization.SR.S("Value that greater than 0 is valid."));
				
				Rectangle rect = this.bounds;
				rect.Height = value;
				this.SetSize(rect.Size, true);
			}
			get {return this.bounds.Height;}
		}
	
		[RefreshProperties(RefreshProperties.All)]
		[NotifyParentProperty(true)]
		[C1.Util.Localization.Description("Gets or sets the location of the UI element.")]
		public Point Location
		{
			set 
			{
				Rectangle rect = this.bounds;
				rect.Location = value;
				this.InternalSetRectangle(rect);
			}
			get {return this.bounds.Location;}
		}
		
		[RefreshProperties(RefreshProperties.All)]
		[NotifyParentProperty(true)]
		[C1.Util.Localization.Description("Gets or sets the size of the UI element.")]
		public Size Size
		{
			set 
			{
				if (value.Width <= 0 || value.Height <= 0)
					throw new ArgumentOutOfRangeException(C1.Util.Localization.SR.S("Value that greater than 0 is valid."));
				this.SetSize(value, true);
			}
			get {return this.bounds.Size;}
		}
		#endregion

		#region Internal Function
		/// <summary>
		/// Any change to position or size goes through here; an identical rectangle returns early,
		/// so the editor gets no change notice and no layout pass.
		/// </summary>
		public void InternalSetRectangle(Rectangle rect)
		{
			if (this.bounds == rect) 
				return;
			this.bounds = rect;

			if (this.slide != null)
			{
				this.slide.OnElementChanged(this,"Size");
				this.slide.UpdateLayout();
			}
		}

		/// <summary>
		/// Changes only the size and keeps the location. The update flag is not read; the editor is
		/// notified whenever the size actually changes.
		/// </summary>
		internal void SetSize(Size size, bool update)
		{
			if (bounds.Size == size)
				return;
			bounds.Size = size; 
			
			if (this.slide != null)
			{
				this.slide.OnElementChanged(this,"Size");
				this.slide.UpdateLayout();
			}
		}
		#endregion

		#region Public Virtual Function
		[C1.Util.Localization.Description("Gets or sets the text of the UI element.")]
		public virtual string Text
		{
			get {return text;}
			set 
			{
				// If text is null, the check is skipped and the event fires even when the new
				// value is also null.
				if (text != null && text.Equals(value))
					return;
				this.text = value;
				OnTextChanged(EventArgs.Empty);
			}
		}

		[C1.Util.Localization.Description("Gets or sets the font of the UI element.")]
		[RefreshProperties(RefreshProperties.All)]
		public virtual Font Font
		{
			get 
			{
				if (this.font != null) 
					return this.font;
				return this.DefaultFont;
			}
			set 
			{
				// Setting null clears the element's own font so the getter falls back to
				// DefaultFont; the event still fires in that case.
				if (this.font != null && this.font.Equals(value))
					return;
				this.font = value;
				this.OnFontChanged(EventArgs.Empty);
			}
		}

		[C1.Util.Localization.Description("Gets or sets the fore ground color of the UI element.")]
		public virtual Color ForeColor
		{
			get 
			{ 
				// Color.Empty means no colour of the element's own, so the value comes from the
				// editor or the WinForms default.
				if (this.foreColor != Color.Empty)
					return foreColor;
				return this.DefaultForeColor;
			}
			set 
			{
				if (!foreColor.Equals(value))
				{
					this.foreColor = value; 
					OnForeColorChanged(EventArgs.Empty);
				}
			}
		}

		[C1.Util.Localization.Description("Gets or sets the visibility of the UI element.")]
		public virtual bool Visible
		{
			get {return this.visible;}
			set 
			{
				if (value == visible)
					return;

				this.visible = value;
				if (this.slide != null)
				{
					this.slide.OnElementChanged(this,"Visible");
					this.slide.UpdateLayout();
				}
			}
		}

		[Browsable(false)]
		public virtual Size DefaultSize
		{
			get { return new Size(2,2);}
		}

		[Browsable(false)]
		public virtual Font DefaultFont
		{
			get 
			{
				if (this.slide != null)
					return this.slide.Font;
				return Control.DefaultFont;
			}
		}
		
		[Browsable(false)]
		public virtual Color DefaultForeColor
		{
			get
			{
				if (this.slide != null)
					return this.slide.ForeColor;
				return Control.DefaultForeColor;
			}
		}
		
		public virtual void OnPaint(PaintEventArgs e)
		{
			if (this.drawHatch)
			{
				this.DrawHatch(e.Graphics, this.ClientRectangle);
			}
		}

		/// <summary>
		/// The region is the ring between rect and rect grown by 3 on each side; for rect
		/// (0,0,10,10) the outer box is (-3,-3,16,16), and the inner 10×10 area is left unpainted.
		/// </summary>
		internal virtual void DrawHatch(Graphics g, Rectangle rect)
		{
			Rectangle outer = rect;
			outer.Inflate(3,3);
			Region region = new Region(outer);
			region.Exclude(rect);
			
			g.FillRegion(UIElement.hatchBrush, region);
			region.Dispose();
		}

		public virtual void Refresh()
		{
			if (this.slide != null)
				this.slide.Refresh();
		}

		protected virtual void OnFontChanged(EventArgs e) 
		{
			if (fontChanged != null)
				fontChanged(this, e);
		}

		protected virtual void OnTextChanged(EventArgs e)
		{
			if (textChanged != null) 
				textChanged(this, e);
		}
		
		protected virtual void OnForeColorChanged(EventArgs e) 
		{
			if (foreColorChanged != null)
				foreColorChanged(this, e);
		}
		
		public virtual void OnAttached()
		{
		}

		public virtual void OnRemoved()
		{
		}

		/// <summary>
		/// Size is reset before the font; the Size setter throws if a subclass's DefaultSize has a
		/// side of 0 or less.
		/// </summary>
		public virtual void ResetDefault()
		{
			Size = DefaultSize;
			ForeColor = Color.Empty;
			Font = null;
		}
		#endregion
	}

	internal class UIElementCollection : CollectionBase
	{
		private C1.C1Flash.SlideDesigner.SlideEditor owner;
		/// <summary>
		/// A null owner gives a plain list: elements are stored, but their slide field, OnAttached
		/// and change notices are all skipped.
		/// </summary>
		public UIElementCollection(C1.C1Flash.SlideDesigner.SlideEditor owner)
		{
			this.owner = owner;
		}

		public virtual void Dispose()
		{
			
		}

		public UIElement this[int index] 
		{
			get {return (UIElement)List[index];}
		}

		/// <summary>
		/// Unlike InsertElement, this method does not check for an element already in the list. The
		/// element is linked to the editor before OnAttached runs, so subclasses can use the editor
		/// there.
		/// </summary>
		public int AddElement(UIElement element)
		{
			int index = List.Add(element);
			
			if (this.owner != null)
			{
				element.slide = this.owner;
				element.OnAttached();
				this.owner.OnElementChanged(element, "Add");
			}
			return index;
		}
		
		/// <summary>
		/// The link is cleared first, so notifications raised during removal or in OnRemoved do not
		/// reach the editor; OnRemoved runs even if the element was not in the list.
		/// </summary>
		public void RemoveElement(UIElement element)
		{
			element.slide = null;
			List.Remove(element);
			
			element.OnRemoved();
			if (this.owner != null)
				this.owner.OnElementChanged(element, "Remove");
		}

		public void InsertElement(int index, UIElement element)
		{
			if(List.Contains(element))
				return; 

			List.Insert(index, element);
			if (this.owner != null)
			{
				element.slide = this.owner;
				element.OnAttached();
				this.owner.OnElementChanged(element, "Add");
			}
		}
		/// <summary>
		/// Each element is unlinked before the list is emptied. A single notice with null arguments
		/// stands for the whole clear.
		/// </summary>
		public void ClearElements()
		{
			foreach(UIElement element in this)
			{
				element.slide = null;
				element.OnRemoved();
			}
			List.Clear();
			
			if (this.owner != null)
				this.owner.OnElementChanged(null,null);
		}
		public int IndexOfElement(UIElement element)
		{
			return List.IndexOf(element);
		}
		public bool ContainsElement(UIElement element)
		{
			return this.List.Contains(element);
		}
	}
}
