using System;
using System.Drawing;
using System.Collections;
using System.IO;
using System.Reflection;
using System.ComponentModel;
using System.Windows.Forms;
using C1.C1Flash.Base;
using C1.C1Flash.Design;
using C1.Util.Localization;

namespace C1.C1Flash
{
	/// <summary>
	/// C1FlashSlide class is designed for creating slide shows which can display some images
	/// with transition effects. C1FlashSlide provides the run-time feature to generate
	/// Flash file.
	/// </summary>
	[ToolboxItem(true), LicenseProvider(typeof(LicenseProvider)), Designer(typeof(C1FlashSlideDesigner)), ToolboxBitmap(typeof(C1FlashSlide))]
	public class C1FlashSlide : Component, Win.ILicenseValidate, IWebFlashSink, IDisposable
	{
		#region calling assembly

		/// <summary>
		/// Gets the assembly that created this instance.
		/// </summary>
		/// <returns></returns>
		[EditorBrowsable(EditorBrowsableState.Never)]  
		public virtual Assembly GetCallingAssembly()
		{
			return m_callingAssembly;
		}

		#endregion

		#region Fields

		private C1FlashMovie m_movie = null;
		private Entity m_firstButton, m_prevButton, m_nextButton, m_lastButton;
		private StaticText m_pageHeader, m_pageFooter;
		private PageNumber m_pageNumber;

		private ArrayList m_pages = new ArrayList();
		private int m_interval = 3000;
		private SlideMode m_mode = SlideMode.Manual;
		private int m_imageIndex = 0;
		private static readonly int ButtonImageCount = 3;

		private int m_width = 550;
		private int m_height = 400;

		private Image[] m_customeButtonImages = new Image[ButtonImageCount * 4];

		private Assembly m_callingAssembly = Assembly.GetCallingAssembly();

		FButton m_first, m_prev, m_next, m_last;
		#endregion

		enum ButtonType {Back = 0, Next = 1, First = 2, Last = 3};

		/// <summary>
		/// Initialize a new instance of C1FlashSlide object.
		/// </summary>
		[LocalizedDescription("Initialize a new instance of C1FlashSlide object.")]
		public C1FlashSlide() : this(550, 400)
		{
		}

		/// <summary>
		/// Initialize a new instance of C1FlashSlide object.
		/// </summary>
		/// <param name="width">The width of the slide.</param>
		/// <param name="height">The height of the slide.</param>
		[LocalizedDescription("Initialize a new instance of C1FlashSlide object.")]
		public C1FlashSlide(int width, int height)
		{
			Win.ProviderInfo.Validate(typeof(C1FlashCanvas), this);

			// Width and height are in pixels and are limited to 1 to 2880; the movie itself is
			// built in twips, so 550 x 400 becomes 11000 x 8000.
			if (width <= 0 || width > 2880 || height <= 0 || height > 2880)
			{
				throw new ArgumentOutOfRangeException(Res.GetString("Please use value between 1 and 2880 for Width and Height."));
			}

			m_width = width;
			m_height = height;

			m_movie = new C1FlashMovie(width*Constants.TWIPS, height*Constants.TWIPS, true);
			
			//Init default values for some layout properties:
			Size btnSize = GetDftBtnSize();

			// The four buttons sit in a row along the bottom edge with a 10 pixel gap after each.
			// Starting five button widths from the right leaves one slot free, so a 30 pixel
			// button on a 550 pixel slide starts at x = 550 - 40 * 5 = 350.
			Point p = new Point(m_width - (btnSize.Width + 10) * 5, m_height - btnSize.Height - 10);

			m_firstButton = new Entity(p, btnSize);

			p.Offset(btnSize.Width + 10, 0);
			m_prevButton = new Entity(p, btnSize);

			p.Offset(btnSize.Width + 10, 0);
			m_nextButton = new Entity(p, btnSize);

			p.Offset(btnSize.Width + 10, 0);
			m_lastButton = new Entity(p, btnSize);
		}

		/// <summary>
		/// Only the custom button images are disposed here. The movie and the pages are left as
		/// they are.
		/// </summary>
		void IDisposable.Dispose()
		{
			if (m_customeButtonImages != null)
			{
				for (int i = 0; i < m_customeButtonImages.Length; i++)
				{
					Image img = m_customeButtonImages[i];
					if (img != null)
					{
						img.Dispose();
					}
				}
			}
		}

		/// <summary>
		/// Uses for internal process
		/// </summary>
		public override int GetHashCode()
		{
			return m_movie.GetHashCode();
		}

		/// <summary>
		/// Cleans all the slide pages.
		/// </summary>
		[LocalizedDescription("Cleans all the slide pages.")]
		public void Clean()
		{
			if (m_movie != null)
			{
				m_movie.Clean();
			}

			m_pages.Clear();
		}

		private Size GetDftBtnSize()
		{
			Size size = new Size(0, 0);

			Assembly asm = System.Reflection.Assembly.GetExecutingAssembly();
			int n = 0;
			// The built-in button size is taken from the "up" image of the Back button in set 0.
			// Every default layout assumes the other sets have the same size.
			String resourcePrefix = asm.GetName().Name +  ".ButtonImages._" + n + "." + ButtonType.Back.ToString().ToLower() + ".";
			Bitmap up;

			// The JPEG resource is tried first and the BMP resource is used if that fails. If
			// neither resource exists, the second constructor throws out of this method.
			try
			{
				up = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "up.jpg"));
			}
			catch (Exception)
			{
				up = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "up.bmp"));
			}
					
			size = new Size(up.Width, up.Height);
			up.Dispose();

			return size;
		}

		/// <summary>
		/// Gets or sets the buttion image index, this property is used for persisting and not visible for user.
		/// </summary>
		[LocalizedDescription("Gets or sets the buttion image index, this property is used for persisting and not visible for user.")]
		[Browsable(false), EditorBrowsable(EditorBrowsableState.Never)]
		public int ImageIndex
		{
			get 
			{
				// A custom index (3 or more) is turned back to 0 once the custom images are no
				// longer complete. This also writes 0 back to the field.
				if (m_imageIndex >= StatesPerButton && !HasCustomImages)
				{
					m_imageIndex = 0;
				}

				return m_imageIndex;
			}
			set 
			{ 
				// Values 0 to 3 are accepted. Values below StatesPerButton pick a built-in image
				// set, and StatesPerButton or above picks the custom images.
				if (value < 0 || value > 3)
				{
					throw new ArgumentOutOfRangeException(Res.GetString("The index value must be between 0 and 3.")); 
				}

				m_imageIndex = value;
			}
		}

		/// <summary>
		/// FlashSlide Buttion Image Count.
		/// </summary>
		internal int StatesPerButton
		{
			get
			{
				return ButtonImageCount;
			}
		}

		internal bool HasCustomImages
		{
			get
			{
				bool valid = false;

				// The array holds four buttons with three states each. Only the first state of
				// each button is required: slot 0 for First, 3 for Back, 6 for Next and 9 for
				// Last. The over and down slots may be null.
				if (CustomButtonImages != null && CustomButtonImages.Length == ButtonImageCount * 4 
					&& CustomButtonImages[0] != null && CustomButtonImages[3] != null && CustomButtonImages[6] != null 
					&& CustomButtonImages[9] != null)
				{
					valid = true;
				}

				return valid;
			}
		}

		/// <summary>
		/// Gets or sets the images for customized buttons.
		/// </summary>
		[LocalizedDescription("Gets or sets the images for customized buttons.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Image[] CustomButtonImages
		{
			get { return m_customeButtonImages; }
			set	
			{
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				// The setter only checks the array length. HasCustomImages decides later whether
				// the images are actually used.
				if (value.Length != ButtonImageCount * 4)
				{
					throw new ArgumentException("12 Custom Images needed!");
				}
				m_customeButtonImages = value;
			}
		}

		/// <summary>
		/// Gets or sets the layout information for the navigation button.
		/// </summary>
		[LocalizedDescription("Gets or sets the layout information for the navigation button.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Entity FirstButton
		{
			get { return m_firstButton; }
			set 
			{
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_firstButton = value; 
			}
		}

		/// <summary>
		/// Gets or sets the layout information for the navigation button.
		/// </summary>
		[LocalizedDescription("Gets or sets the layout information for the navigation button.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Entity PrevButton
		{
			get { return m_prevButton; }
			set 
			{
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_prevButton = value; 
			}
		}

		/// <summary>
		/// Gets or sets the layout information for the navigation button.
		/// </summary>
		[LocalizedDescription("Gets or sets the layout information for the navigation button.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Entity NextButton
		{
			get { return m_nextButton; }
			set 
			{
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_nextButton = value; 
			}
		}

		/// <summary>
		/// Gets or sets the layout information for the navigation button.
		/// </summary>
		[LocalizedDescription("Gets or sets the layout information for the navigation button.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public Entity LastButton
		{
			get { return m_lastButton; }
			set 
			{
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_lastButton = value; 
			}
		}

		/// <summary>
		/// Gets or sets properties for Page Header.
		/// </summary>
		[LocalizedDescription("Gets or sets properties for Page Header.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public StaticText PageHeader
		{
			get 
			{
				// The header is created on first access, hidden, in the top-left corner.
				if(m_pageHeader == null)
				{
					m_pageHeader = new StaticText(Res.GetString("Page Header"));
					Size dftSize = new Size(60, 20);
					m_pageHeader.Location = new Point(20, 5);
					m_pageHeader.Visible = false;
					m_pageHeader.Size = dftSize;
				}

				return m_pageHeader; 
			}
			set 
			{ 
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_pageHeader = value; 
			}
		}

		/// <summary>
		/// Gets or sets properties for Page Footer.
		/// </summary>
		[LocalizedDescription("Gets or sets properties for Page Footer.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public StaticText PageFooter
		{
			get 
			{
				if (m_pageFooter == null)
				{
					m_pageFooter = new StaticText(Res.GetString("Page Footer"));
					Size dftSize = new Size(60, 20);
					// The footer's default position uses the height at the time of first access. A
					// later change to Height does not move it.
					m_pageFooter.Location = new Point(20, m_height - 20);
					m_pageFooter.Visible = false;
					m_pageFooter.Size = dftSize;
				}

				return m_pageFooter; 
			}
			set 
			{ 
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_pageFooter = value; 
			}
		}

		/// <summary>
		/// Gets or sets properties for Page Number.
		/// </summary>
		[LocalizedDescription("Gets or sets properties for Page Number.")]
		[Browsable(false), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
		public PageNumber PageNumber
		{
			get 
			{
				if (m_pageNumber == null)
				{
					// The page number is anchored 40 pixels from the right and 20 pixels from the
					// bottom, using the size at the time of first access.
					m_pageNumber = new PageNumber(new Point(m_width - 40, m_height - 20), new Size(20, 20));
					m_pageNumber.Visible = false;
				}

				return m_pageNumber; 
			}
			set 
			{
				if (value == null)
				{
					throw new ArgumentNullException();
				}

				m_pageNumber = value; 
			}
		}

		/// <summary>
		/// Gets the number of slide pages.
		/// </summary>
		[LocalizedDescription("Gets the number of slide pages.")]
		[Browsable(false)]
		public int PageCount
		{
			get 
			{
				if (m_pages != null)
				{
					return m_pages.Count;
				}
				else
				{
					return 0;
				}
			}
		}

		/// <summary>
		/// Gets or sets the back ground color.
		/// </summary>
		[LocalizedDescription("Gets or sets the back ground color.")]
		[LocalizedCategory("Appearance"), DefaultValue(typeof(Color), "White")]
		public Color BackgroundColor
		{
			get { return m_movie.BackgroundColor; }
			set { m_movie.BackgroundColor = value; }
		}
		
		/// <summary>
		/// Gets or sets the width of the slide.
		/// </summary>
		[LocalizedDescription("Gets or sets the width of the slide.")]
		[LocalizedCategory("Size"), DefaultValue(550)]
		public int Width
		{
			get { return m_width; }
			set 
			{
				// Changing Width or Height does not resize the movie here. The new size is applied
				// to the movie only when rendering.
				if (value <= 0 || value > 2880)
				{
					throw new ArgumentOutOfRangeException(Res.GetString("Please use value between 1 and 2880 for Width and Height."));
				}

				m_width = value; 
			}
		}

		/// <summary>
		/// Gets or sets the height of the slide.
		/// </summary>
		[LocalizedDescription("Gets or sets the height of the slide.")]
		[LocalizedCategory("Size"), DefaultValue(400)]
		public int Height
		{
			get { return m_height; }
			set 
			{
  
				if (value <= 0 || value > 2880)
				{
					throw new ArgumentOutOfRangeException(Res.GetString("Please use value between 1 and 2880 for Width and Height."));
				}

				m_height = value; 
			}
		}

		/// <summary>
		/// Gets or sets slide mode.
		/// </summary>
		[LocalizedDescription("Gets or sets slide mode.")]
		[LocalizedCategory("Behavior"), DefaultValue(SlideMode.Manual)]
		public SlideMode SlideMode
		{
			get { return m_mode; }
			set { m_mode = value; }
		}

		/// <summary>
		/// Gets or sets the interval time between pages in millisecond.
		/// </summary>
		[LocalizedDescription("Gets or sets the interval time between pages in millisecond.")]
		[LocalizedCategory("Behavior"), DefaultValue(3000)]
		public int Interval
		{
			get { return m_interval; }
			set 
			{
				// The interval is limited to 10 to 100000 ms, which keeps the frame rate in
				// rendering between 100 and 0.01 frames per second.
				if (value < 10 || value > 1000 * 100)
				{
					throw new ArgumentOutOfRangeException(Res.GetString("The valid value for Interval property is between 10 to 100000."));
				}

				m_interval = value; 
			}
		}

		/// <summary>
		/// Adds a new slide page.
		/// </summary>
		/// <returns>A new added FPage object.</returns>
		[LocalizedDescription("Adds a new slide page.")]
		public FPage AddPage()
		{
			FPage page = new FPage(m_movie, m_pages.Count);
			page.Parent = this;

			// Every page after the first gets a background, while the first page does not.
			if (m_pages.Count > 0)
			{
				page.AddBackground();
			}

			m_pages.Add(page);

			return page;
		}

		/// <summary>
		/// Gets a FPage object by the index.
		/// </summary>
		[LocalizedDescription("Gets a FPage object by the index.")]
		[DefaultValue(true)]
		public FPage this[int index]
		{
			get 
			{ 
				if(index < 0 || index >= m_pages.Count)
				{
					throw new ArgumentOutOfRangeException();
				}
	
				return (FPage)m_pages[index];
			}
		}

		private Bitmap GetCustomImage(ButtonType type, int status)
		{
			int index = 0;
			switch (type)
			{
				case ButtonType.First:
					index = 0;
					break;
				case ButtonType.Back:
					index = 3;
					break;
				case ButtonType.Next:
					index = 6;
					break;
				case ButtonType.Last:
					index = 9;
					break;
			}
			
			// A status of 0, 1 or 2 (up, over, down) is added to the button's base slot, so the
			// down state of Next is slot 8.
			index = index + status;
			
			Image img = CustomButtonImages[index];
			// A missing over or down image falls back to the button's up image. HasCustomImages
			// guarantees that image exists.
			if (img == null)
				img = CustomButtonImages[index - status];

			// A clone is returned because the caller disposes the bitmap after building the
			// FImage. This keeps the stored custom image usable.
			return (Bitmap)img.Clone();
		}

		private bool IsCustomButton
		{
			get 
			{ 
				bool isValid = false;
				if (HasCustomImages && ImageIndex >= StatesPerButton)
				{
					isValid = true; 
				}

				return isValid;
			}
		}

		private FButton CreateNavigatorButton(int imageSet, ButtonType type, Rectangle bounds)
		{
			Assembly asm = System.Reflection.Assembly.GetExecutingAssembly();
			string resourcePrefix = asm.GetName().Name + ".ButtonImages._" + imageSet + "." + type.ToString().ToLower() + ".";

			Bitmap up;

			if (IsCustomButton)
			{
				up = this.GetCustomImage(type, 0);
			}
			else
			{
				try
				{
					up = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "up.jpg"));
				}
				catch (Exception)
				{
					up = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "up.bmp"));
					// Only the BMP fallback images treat red as transparent. The JPEG images are
					// used as they are.
					up.MakeTransparent(Color.Red);
				}
			}

			// The bounds are given in pixels and converted to twips here, so all three state
			// images share the twip rectangle.
			bounds = new Rectangle(bounds.Left * Constants.TWIPS, bounds.Top * Constants.TWIPS,  bounds.Width * Constants.TWIPS, bounds.Height * Constants.TWIPS);

			FImage fUp = new FImage(bounds, up);
			up.Dispose();

			Bitmap over;
			if (IsCustomButton)
			{
				over = this.GetCustomImage(type, 1);
			}
			else
			{
				try
				{
					over = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "over.jpg"));
				}
				catch (Exception)
				{
					over = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "over.bmp"));
					over.MakeTransparent(Color.Red);
				}
			}
			FImage fOver = new FImage(bounds, over);
			over.Dispose();

			Bitmap down;
			if (IsCustomButton)
			{
				down = this.GetCustomImage(type, 2);
			}
			else
			{
				try
				{
					down = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "down.jpg"));
				}
				catch (Exception)
				{
					down = new Bitmap(asm.GetManifestResourceStream(resourcePrefix + "down.bmp"));
					down.MakeTransparent(Color.Red);
				}
			}
			FImage fDown = new FImage(bounds, down);
			down.Dispose();

			FRectangle rect = new FRectangle(bounds);
			FButton widget = new FButton(fUp, fOver, fDown, rect);

			FActionRecord act = null;
			//button clicked event
			switch (type)
			{
				case ButtonType.Back:
					act = new FActionPrevFrame();
					break;
				case ButtonType.Next:
					act = new FActionNextFrame();
					break;
				case ButtonType.First:
					// Frame 0 is the first page. The Last button jumps to frame 65535, a frame
					// number well past any normal page count.
					act = new FActionGotoFrame(0);
					break;
				case ButtonType.Last:
					act = new FActionGotoFrame(65535);
					break;
			}

			widget.AddAction(FButtonEvent.RELEASE, act);
			// Each button gets its own depth per type so the four buttons never share one.
			// AddNavToFirstPage later sets the depth again, with First at the lowest.
			widget.Depth = (ushort)(0xFF9B + (int)type);

			return widget;
		}

		/// <summary>
		/// Creates the button object for First Button.
		/// </summary>
		/// <returns>The button object for First Button.</returns>
		[LocalizedDescription("Creates the button object for First Button.")]
		protected virtual FButton CreateFirstButton()
		{
			if (!m_firstButton.Visible)
			{
				return null;
			}

			return CreateNavigatorButton(ImageIndex, ButtonType.First, new Rectangle(m_firstButton.Location, m_firstButton.Size));
		}

		/// <summary>
		/// Creates the button object for Previous Button.
		/// </summary>
		/// <returns>The button object for Previous Button.</returns>
		[LocalizedDescription("Creates the button object for Previous Button.")]
		protected virtual FButton CreatePrevButton()
		{
			if (!m_prevButton.Visible)
			{
				return null;
			}

			return CreateNavigatorButton(ImageIndex, ButtonType.Back, new Rectangle(m_prevButton.Location, m_prevButton.Size));
		}

		/// <summary>
		/// Creates the button object for Next Button.
		/// </summary>
		/// <returns>The button object for Next Button.</returns>
		[LocalizedDescription("Creates the button object for Next Button.")]
		protected virtual FButton CreateNextButton()
		{
			if (!m_nextButton.Visible)
			{
				return null;
			}

			return CreateNavigatorButton(ImageIndex, ButtonType.Next, new Rectangle(m_nextButton.Location, m_nextButton.Size)); 
		}

		/// <summary>
		/// Creates the button object for Last Button.
		/// </summary>
		/// <returns>The button object for Last Button.</returns>
		[LocalizedDescription("Creates the button object for Last Button.")]
		protected virtual FButton CreateLastButton()
		{
			if (!m_lastButton.Visible)
			{
				return null;
			}
			
			return CreateNavigatorButton(ImageIndex, ButtonType.Last, new Rectangle(m_lastButton.Location, m_lastButton.Size));
		}

		/// <summary>
		/// Creates the text object for page header.
		/// </summary>
		/// <returns>A FEditText object for page header.</returns>
		[LocalizedDescription("Creates the text object for page header.")]
		protected virtual FEditText CreatePageHeader()
		{
			StaticText staticText = this.PageHeader;

			// The header is skipped when it is hidden or has no text.
			if (!staticText.Visible || staticText.Text == null || m_pageHeader.Text.Length == 0)
			{
				return null;
			}

			Rectangle bounds = new Rectangle(staticText.Location, staticText.Size);
			SolidBrush brush = new SolidBrush(staticText.ForeColor);

			FEditText text = FPage.CreateFEditText(staticText.Text, staticText.Font, brush, bounds, true, StringFormat.GenericDefault);
			brush.Dispose();

			return text;
		}

		/// <summary>
		/// Creates the text object for page footer.
		/// </summary>
		/// <returns>A FEditText object for page footer.</returns>
		[LocalizedDescription("Creates the text object for page footer.")]
		protected virtual FEditText CreatePageFooter()
		{
			StaticText staticText = this.PageFooter;

			if (!staticText.Visible || staticText.Text == null || staticText.Text.Length == 0)
			{
				return null;
			}

			Rectangle bounds = new Rectangle(staticText.Location, staticText.Size);
			SolidBrush brush = new SolidBrush(staticText.ForeColor);
			FEditText text = FPage.CreateFEditText(staticText.Text, staticText.Font, brush, bounds, true, StringFormat.GenericDefault);
			brush.Dispose();
			return text;
		}

		/// <summary>
		/// Creates the text object for page number by the index.
		/// </summary>
		/// <returns>A FEditText object for page number.</returns>
		[LocalizedDescription("Creates the text object for page number by the index.")]
		protected virtual FEditText CreatePageNumber(int index)
		{
			PageNumber pageNumber = this.PageNumber;
			if (!pageNumber.Visible)
			{
				return null;
			}

			Rectangle bounds = new Rectangle(pageNumber.Location, pageNumber.Size);
			SolidBrush brush = new SolidBrush(pageNumber.ForeColor);
			// The number shown counts from 1, so the first page (index 0) shows 1.
			FEditText text = FPage.CreateFEditText((index + 1).ToString(), pageNumber.Font, brush, bounds, true, StringFormat.GenericDefault);
			brush.Dispose();

			return text;
		}

		private void AddNavToFirstPage()
		{
			m_first = CreateFirstButton();
			m_prev = CreatePrevButton();
			m_next = CreateNextButton();
			m_last = CreateLastButton();

			// The depths are fixed to 0xFF9B to 0xFF9E in First, Back, Next, Last order. They sit
			// below the header, footer and number depths (0xFFAF and up), so text is drawn over
			// the buttons.
			if (m_first != null)
			{
				m_first.Depth = 0xFF9B;
			}
			if (m_prev != null)
			{
				m_prev.Depth = 0xFF9C;
			}
			if (m_next != null)
			{
				m_next.Depth = 0xFF9D;
			}
			if (m_last != null)
			{
				m_last.Depth = 0xFF9E;
			}

			// The same button objects are added to every page. Pages after the first first restore
			// each button to its original state before adding it again.
			for(int i = m_pages.Count, j=0;j < i;j++)
			{
				FPage page = (FPage) m_pages[j];
				page.ResetTransform();

				if (j == 0)
				{
					if (m_first != null)
					{
						page.AddEntityInNextShowFrame(m_first);
					}
					if (m_prev != null)
					{
						page.AddEntityInNextShowFrame(m_prev);
					}
					if (m_next != null)
					{
						page.AddEntityInNextShowFrame(m_next);
					}
					if (m_last != null)
					{
						page.AddEntityInNextShowFrame(m_last);
					}
				}
				else
				{
					if (m_first != null)
					{
						page.SetEntityInOrigState(m_first);
						page.AddEntityInNextShowFrame(m_first);
					}
					if (m_prev != null)
					{
						page.SetEntityInOrigState(m_prev);
						page.AddEntityInNextShowFrame(m_prev);
					}
					if (m_next != null)
					{
						page.SetEntityInOrigState(m_next);
						page.AddEntityInNextShowFrame(m_next);
					}
					if (m_last != null)
					{
						page.SetEntityInOrigState(m_last);
						page.AddEntityInNextShowFrame(m_last);
					}
				}
				
				// Each page is closed out after its buttons are added. This runs even when every
				// button is hidden.
				page.CheckCodeEnding();
			}
		}

		private void AddElementEffectToPage()
		{
			FEditText headerText = CreatePageHeader();
			FEditText footerText = CreatePageFooter();

			FPage page = null;

			int pageCount = m_pages.Count;
			if (pageCount > 0)
				page = (FPage)m_pages[0];

			// The header and footer are added only to the first page. Nothing removes them later,
			// so they stay on screen across all pages.
			if (headerText != null && page != null)
			{
				headerText.Depth = 0xFFAF;

				page.AddEntityInNextShowFrame(headerText);
			}

			if (footerText != null && page != null)
			{
				footerText.Depth = 0xFFB0;
				page.AddEntityInNextShowFrame(footerText);
			}

			FEditText preNumber = null;

			for(int ii = 0; ii < pageCount; ii ++)
			{
				page = (FPage)m_pages[ii];
				FEditText number = this.CreatePageNumber(ii);

				// The previous page's number is removed before the current number is placed at the
				// same depth, 0xFFB1. Without this, the numbers would pile up.
				if (preNumber != null)
				{
					page.KillEditText(preNumber);
				}

				if (number != null)
				{
					number.Depth = 0xFFB1;
					page.AddEntityInNextShowFrame(number);
				}

				preNumber = number;
			}
		}

		/// <summary>
		/// Renders all the pages to a SWF file.
		/// </summary>
		/// <param name="fileName">The output file name with path.</param>
		[LocalizedDescription("Renders all the pages to a SWF file.")]
		public void RenderToFile(string fileName)
		{
			// Navigation buttons are built only in Manual mode. Other modes advance on the frame
			// rate alone.
			if (m_mode == SlideMode.Manual)
			{
				this.AddNavToFirstPage();
			}

			// Each call adds the buttons, header and numbers to the pages again. Rendering the
			// same slide twice therefore adds them twice.
			this.AddElementEffectToPage();

			m_movie.Width = m_width * Constants.TWIPS;
			m_movie.Height = m_height * Constants.TWIPS;
			// The frame rate is the number of frames per second for the interval, so 3000 ms gives
			// 1000 / 3000 ≈ 0.33 frames per second.
			m_movie.FrameRate = 1000.0f/m_interval;
			
			m_movie.RenderToFile(fileName);
		}

		/// <summary>
		/// Renders all the pages to a memory stream.
		/// </summary>
		/// <param name="memStream">The MemoryStream which holds the Flash file.</param>
		[LocalizedDescription("Renders all the pages to a memory stream.")]
		public void RenderToStream(MemoryStream memStream)
		{
			if (m_mode == SlideMode.Manual)
			{
				this.AddNavToFirstPage();
			}

			this.AddElementEffectToPage();

			m_movie.Width = m_width * Constants.TWIPS;
			m_movie.Height = m_height * Constants.TWIPS;
			m_movie.FrameRate = 1000.0f/m_interval;
			
			m_movie.RenderToStream(memStream);
		}
	}
}
