using System.Collections;
using System.Drawing;
using System.Drawing.Imaging;
using System.Runtime.InteropServices;

namespace C1.C1Flash.Base
{
	/// <summary>
	/// Something a page can show: a defined character with an id, placed at a depth.
	/// The character is its own definition tag.
	/// </summary>
	public abstract class FCharacter : Tag
	{
		internal int Id = ++SwfWriter.DefineId;
		private int _depth;

		/// <summary>
		/// Gets or sets the depth at which the character is placed.
		/// </summary>
		public int Depth
		{
			get { return _depth; }
			set { _depth = value; }
		}

		/// <summary>
		/// Adds the tags that define the character to defs, the ones it uses first.
		/// </summary>
		internal virtual void Define(C1FlashMovie movie, ArrayList defs)
		{
			defs.Add(this);
		}
	}

	/// <summary>
	/// DefineShape: a rectangle with one fill style.
	/// </summary>
	internal abstract class FShape : FCharacter
	{
		protected Rectangle _bounds;

		internal FShape(Rectangle bounds)
		{
			_bounds = bounds;
		}

		internal override int Code { get { return 2; } }

		protected abstract void WriteFill(SwfData data);

		internal override void WriteBody(SwfData data)
		{
			Rectangle r = _bounds;
			data.UI16(Id);
			data.Rect(r);
			data.UI8(1);
			WriteFill(data);
			data.UI8(0);
			// one fill bit, no line bits
			data.UB(1, 4);
			data.UB(0, 4);
			// style change: fill style 1 (right side), move to the top left corner
			data.UB(0x05, 6);
			int n = SwfData.SBits(r.X, r.Y);
			data.UB(n, 5);
			data.UB(r.X, n);
			data.UB(r.Y, n);
			data.UB(1, 1);
			// clockwise edges
			Edge(data, r.Width, 0);
			Edge(data, 0, r.Height);
			Edge(data, -r.Width, 0);
			Edge(data, 0, -r.Height);
			// end of shape
			data.UB(0, 6);
			data.Align();
		}

		private static void Edge(SwfData data, int dx, int dy)
		{
			int n = System.Math.Max(2, SwfData.SBits(dx, dy));
			data.UB(3, 2);
			data.UB(n - 2, 4);
			data.UB(0, 1);
			data.UB(dx == 0 ? 1 : 0, 1);
			data.UB(dx == 0 ? dy : dx, n);
		}
	}

	/// <summary>
	/// A filled rectangle in twips. Without a movie it is a button's hit area; with one it
	/// covers that movie with its background colour, both read when the movie is written.
	/// </summary>
	internal class FRectangle : FShape
	{
		private C1FlashMovie _cover;

		internal FRectangle(Rectangle bounds) : base(bounds)
		{
		}

		internal FRectangle(C1FlashMovie cover) : base(Rectangle.Empty)
		{
			_cover = cover;
		}

		internal override void WriteBody(SwfData data)
		{
			if (_cover != null)
			{
				_bounds = new Rectangle(0, 0, _cover.Width, _cover.Height);
			}
			base.WriteBody(data);
		}

		protected override void WriteFill(SwfData data)
		{
			Color color = Color.Black;
			if (_cover != null)
			{
				color = _cover.BackgroundColor.IsEmpty ? Color.White : _cover.BackgroundColor;
			}
			data.UI8(0x00);
			new ColorRecord(color, false).Write(data);
		}
	}

	/// <summary>
	/// A bitmap stretched over bounds in twips: a DefineBitsLossless2 and the shape it fills.
	/// </summary>
	internal class FImage : FShape
	{
		private BitmapTag _bitmap;

		/// <summary>
		/// The pixels are encoded here, so the caller may dispose the bitmap afterwards.
		/// </summary>
		internal FImage(Rectangle bounds, Bitmap bmp) : base(bounds)
		{
			_bitmap = new BitmapTag(bmp);
		}

		internal override void Define(C1FlashMovie movie, ArrayList defs)
		{
			defs.Add(_bitmap);
			defs.Add(this);
		}

		protected override void WriteFill(SwfData data)
		{
			// clipped bitmap fill; one bitmap pixel is one twip unless scaled
			data.UI8(0x41);
			data.UI16(_bitmap.Id);
			data.Matrix(Constants.FloatToFixed((float)_bounds.Width / _bitmap.Width),
				Constants.FloatToFixed((float)_bounds.Height / _bitmap.Height), _bounds.X, _bounds.Y);
		}
	}

	/// <summary>
	/// DefineBitsLossless2: 32-bit premultiplied ARGB pixels, zlib compressed.
	/// </summary>
	internal class BitmapTag : Tag
	{
		internal int Id = ++SwfWriter.DefineId;
		internal int Width;
		internal int Height;
		private byte[] _data;

		internal BitmapTag(Bitmap bmp)
		{
			Width = bmp.Width;
			Height = bmp.Height;
			BitmapData bits = bmp.LockBits(new Rectangle(0, 0, Width, Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb);
			byte[] bgra = new byte[Width * Height * 4];
			for (int y = 0; y < Height; y++)
			{
				Marshal.Copy((System.IntPtr)((long)bits.Scan0 + (long)y * bits.Stride), bgra, y * Width * 4, Width * 4);
			}
			bmp.UnlockBits(bits);

			byte[] argb = new byte[bgra.Length];
			for (int i = 0; i < bgra.Length; i += 4)
			{
				int a = bgra[i + 3];
				argb[i] = (byte)a;
				argb[i + 1] = (byte)(bgra[i + 2] * a / 255);
				argb[i + 2] = (byte)(bgra[i + 1] * a / 255);
				argb[i + 3] = (byte)(bgra[i] * a / 255);
			}
			_data = SwfData.Zlib(argb);
		}

		internal override int Code { get { return 36; } }

		internal override bool LongHeader
		{
			get { return true; }
		}

		internal override void WriteBody(SwfData data)
		{
			data.UI16(Id);
			data.UI8(5);
			data.UI16(Width);
			data.UI16(Height);
			data.Bytes(_data);
		}
	}

	/// <summary>
	/// DefineButton2 with up, over, down and hit states and the actions of its events.
	/// </summary>
	public class FButton : FCharacter
	{
		private FCharacter[] _states;
		private ArrayList _events = new ArrayList();
		private ArrayList _actions = new ArrayList();

		internal FButton(FImage up, FImage over, FImage down, FRectangle hit)
		{
			_states = new FCharacter[] { up, over, down, hit };
		}

		internal void AddAction(FButtonEvent buttonEvent, FActionRecord action)
		{
			_events.Add(buttonEvent);
			_actions.Add(action);
		}

		internal override int Code { get { return 34; } }

		internal override void Define(C1FlashMovie movie, ArrayList defs)
		{
			foreach (FCharacter state in _states)
			{
				state.Define(movie, defs);
			}
			defs.Add(this);
		}

		internal override void WriteBody(SwfData data)
		{
			data.UI16(Id);
			data.UI8(0);

			SwfData records = new SwfData();
			for (int i = 0; i < _states.Length; i++)
			{
				// state flags: up 1, over 2, down 4, hit test 8
				records.UI8(1 << i);
				records.UI16(_states[i].Id);
				records.UI16(i + 1);
				records.IdentityMatrix();
				// CXFORMWITHALPHA without terms
				records.UI8(0);
			}
			records.UI8(0);
			byte[] bytes = records.ToArray();
			// offset from this field to the first condition action
			data.UI16(_actions.Count == 0 ? 0 : bytes.Length + 2);
			data.Bytes(bytes);

			for (int i = 0; i < _actions.Count; i++)
			{
				SwfData condition = new SwfData();
				condition.UB((int)_events[i], 16);
				((FActionRecord)_actions[i]).Write(condition);
				condition.UI8(0);
				bytes = condition.ToArray();
				data.UI16(i == _actions.Count - 1 ? 0 : bytes.Length + 2);
				data.Bytes(bytes);
			}
		}
	}

	/// <summary>
	/// DefineEditText showing a text in a device font.
	/// </summary>
	public class FEditText : FCharacter
	{
		private string _text;
		private string _fontName;
		private bool _bold, _italic;
		private int _fontHeight;
		private Color _color;
		private Rectangle _bounds;
		private bool _readOnly;
		private StringAlignment _alignment;
		private FontTag _font;

		internal FEditText(string text, Font font, Color color, Rectangle bounds, bool readOnly, StringAlignment alignment)
		{
			_text = text;
			// the family asked for: where the system has no such font, Name is the one put in its place
			_fontName = string.IsNullOrEmpty(font.OriginalFontName) ? font.Name : font.OriginalFontName;
			_bold = font.Bold;
			_italic = font.Italic;
			_fontHeight = (int)(font.SizeInPoints * Constants.TWIPS);
			_color = color;
			_bounds = bounds;
			_readOnly = readOnly;
			_alignment = alignment;
		}

		internal override int Code { get { return 37; } }

		/// <summary>
		/// The font is defined once per movie and shared by the texts that use it.
		/// </summary>
		internal override void Define(C1FlashMovie movie, ArrayList defs)
		{
			string key = "font:" + _fontName + ":" + _bold + ":" + _italic;
			_font = (FontTag)movie.userData[key];
			if (_font == null)
			{
				_font = new FontTag(_fontName, _bold, _italic);
				movie.userData[key] = _font;
			}
			defs.Add(_font);
			defs.Add(this);
		}

		internal override void WriteBody(SwfData data)
		{
			data.UI16(Id);
			data.Rect(_bounds);
			// HasText, ReadOnly, HasTextColor, HasFont; HasLayout, NoSelect
			data.UI8(0x80 | (_readOnly ? 0x08 : 0) | 0x04 | 0x01);
			data.UI8(0x20 | (_readOnly ? 0x10 : 0));
			data.UI16(_font.Id);
			data.UI16(_fontHeight);
			new ColorRecord(_color, true).Write(data);
			data.UI8(_alignment == StringAlignment.Center ? 2 : _alignment == StringAlignment.Far ? 1 : 0);
			data.UI16(0);
			data.UI16(0);
			data.UI16(0);
			data.UI16(0);
			data.String("");
			data.String(_text);
		}
	}

	/// <summary>
	/// DefineFont2 of a device font: its name and style, no glyphs.
	/// </summary>
	internal class FontTag : Tag
	{
		internal int Id = ++SwfWriter.DefineId;
		private string _name;
		private bool _bold, _italic;

		internal FontTag(string name, bool bold, bool italic)
		{
			_name = name;
			_bold = bold;
			_italic = italic;
		}

		internal override int Code { get { return 48; } }

		internal override void WriteBody(SwfData data)
		{
			data.UI16(Id);
			// wide codes (required from SWF 6), italic, bold
			data.UI8(0x04 | (_italic ? 0x02 : 0) | (_bold ? 0x01 : 0));
			data.UI8(0);
			byte[] name = System.Text.Encoding.UTF8.GetBytes(_name);
			data.UI8(name.Length);
			data.Bytes(name);
			// no glyphs; the code table offset points just past itself
			data.UI16(0);
			data.UI16(2);
		}
	}
}
