using System.Collections;
using System.Drawing;

namespace C1.C1Flash.Base
{
	/// <summary>
	/// A record of a SWF file: its code and body, written behind a short or long header.
	/// </summary>
	public abstract class Tag
	{
		internal abstract int Code { get; }

		internal abstract void WriteBody(SwfData data);

		/// <summary>
		/// Bitmap tags are written with the long header whatever their length.
		/// </summary>
		internal virtual bool LongHeader
		{
			get { return false; }
		}

		internal byte[] GetBody()
		{
			SwfData body = new SwfData();
			WriteBody(body);
			return body.ToArray();
		}

		internal virtual void Write(SwfData data)
		{
			byte[] body = GetBody();
			if (body.Length < 0x3F && !LongHeader)
			{
				data.UI16(Code << 6 | body.Length);
			}
			else
			{
				data.UI16(Code << 6 | 0x3F);
				data.UI32(body.Length);
			}
			data.Bytes(body);
		}

		/// <summary>
		/// A hash of the tag's content, so that equal movies hash alike.
		/// </summary>
		public override int GetHashCode()
		{
			int hash = Code;
			foreach (byte b in GetBody())
			{
				hash = hash * 31 + b;
			}
			return hash;
		}
	}

	/// <summary>
	/// An RGB or, with alpha, RGBA colour.
	/// </summary>
	internal class ColorRecord
	{
		private Color _color;
		private bool _alpha;

		internal ColorRecord(Color color, bool alpha)
		{
			_color = color;
			_alpha = alpha;
		}

		internal void Write(SwfData data)
		{
			data.UI8(_color.R);
			data.UI8(_color.G);
			data.UI8(_color.B);
			if (_alpha)
			{
				data.UI8(_color.A);
			}
		}
	}

	/// <summary>
	/// SetBackgroundColor.
	/// </summary>
	internal class SetBackgroundTag : Tag
	{
		private ColorRecord _color;

		internal SetBackgroundTag(ColorRecord color)
		{
			_color = color;
		}

		internal override int Code { get { return 9; } }

		internal override void WriteBody(SwfData data)
		{
			_color.Write(data);
		}
	}

	/// <summary>
	/// ShowFrame: ends a frame.
	/// </summary>
	internal class ShowFrameTag : Tag
	{
		internal override int Code { get { return 1; } }

		internal override void WriteBody(SwfData data)
		{
		}
	}

	/// <summary>
	/// PlaceObject2: puts a defined character on the display list at its depth.
	/// </summary>
	internal class PlaceObjectTag : Tag
	{
		private int _id;
		private int _depth;

		internal PlaceObjectTag(FCharacter character)
		{
			_id = character.Id;
			_depth = character.Depth;
		}

		internal int Depth
		{
			get { return _depth; }
		}

		internal override int Code { get { return 26; } }

		internal override void WriteBody(SwfData data)
		{
			// HasMatrix | HasCharacter
			data.UI8(0x06);
			data.UI16(_depth);
			data.UI16(_id);
			data.IdentityMatrix();
		}
	}

	/// <summary>
	/// RemoveObject2: clears a depth of the display list.
	/// </summary>
	internal class RemoveObjectTag : Tag
	{
		private int _depth;

		internal RemoveObjectTag(int depth)
		{
			_depth = depth;
		}

		internal override int Code { get { return 28; } }

		internal override void WriteBody(SwfData data)
		{
			data.UI16(_depth);
		}
	}

	/// <summary>
	/// A RemoveObject2 for each depth below the navigation buttons (0xFF9B) that a frame placed
	/// at: takes that frame's page off the display list. The depths are read when the movie is
	/// written, so they include what was added to that page later.
	/// </summary>
	internal class ClearFrameTag : Tag
	{
		private FFrame _frame;

		internal ClearFrameTag(FFrame frame)
		{
			_frame = frame;
		}

		internal override int Code { get { return 28; } }

		internal override void WriteBody(SwfData data)
		{
		}

		internal override void Write(SwfData data)
		{
			foreach (Tag tag in _frame.GetItems())
			{
				PlaceObjectTag place = tag as PlaceObjectTag;
				if (place != null && place.Depth < 0xFF9B)
				{
					new RemoveObjectTag(place.Depth).Write(data);
				}
			}
		}
	}

	/// <summary>
	/// DoAction: actions run when the frame that holds the tag is shown.
	/// </summary>
	internal class ActionTag : Tag
	{
		private ArrayList _actions = new ArrayList();

		internal ActionTag(params FActionRecord[] actions)
		{
			_actions.AddRange(actions);
		}

		/// <summary>
		/// Given the index of the frame that holds the tag just before it is written; no action
		/// written here depends on its frame.
		/// </summary>
		internal void SetFrameIndex(int frameIndex)
		{
		}

		internal override int Code { get { return 12; } }

		internal override void WriteBody(SwfData data)
		{
			foreach (FActionRecord action in _actions)
			{
				action.Write(data);
			}
			data.UI8(0);
		}
	}

	/// <summary>
	/// The tags of one frame, in the order they are written.
	/// </summary>
	public class ShapeList : ArrayList
	{
	}

	/// <summary>
	/// One frame of a movie.
	/// </summary>
	public class FFrame
	{
		private C1FlashMovie _movie;
		private ShapeList _items = new ShapeList();

		internal FFrame(C1FlashMovie movie)
		{
			_movie = movie;
		}

		/// <summary>
		/// Gets the tags of the frame.
		/// </summary>
		public ShapeList GetItems()
		{
			return _items;
		}

		/// <summary>
		/// Gets the zero-based position of the frame in its movie.
		/// </summary>
		public int FrameIndex
		{
			get { return _movie._myframes.IndexOf(this); }
		}
	}

	internal class FrameCollection : System.Collections.Generic.List<FFrame>
	{
	}
}
