using System.Collections;
using System.Drawing;

namespace C1.C1Flash.Base
{
	/// <summary>
	/// A page of a slide show or the canvas: it writes what is added to it into its frame of the movie.
	/// </summary>
	public class FPage
	{
		internal C1FlashMovie _mov;
		/// <summary>
		/// The frame this page writes to: page k of a slide show is frame k.
		/// </summary>
		internal int _curFrame;
		private C1FlashSlide _parent;

		internal FPage()
		{
		}

		internal FPage(C1FlashMovie movie, int pageIndex)
		{
			_mov = movie;
			_curFrame = pageIndex;
		}

		internal C1FlashSlide Parent
		{
			get { return _parent; }
			set { _parent = value; }
		}

		private ShapeList Items
		{
			get { return _mov.Frames(_curFrame).GetItems(); }
		}

		internal void Clean()
		{
			_mov.Clean();
			_curFrame = 0;
		}

		/// <summary>
		/// Takes the page before off the display list, all it placed below the navigation buttons
		/// and texts, and lays the background colour at depth 0, under the page's own content.
		/// </summary>
		internal void AddBackground()
		{
			Items.Add(new ClearFrameTag(_mov.Frames(_curFrame - 1)));
			FRectangle background = new FRectangle(_mov);
			AddEntityInNextShowFrame(background);
		}

		/// <summary>
		/// Characters are placed with the identity matrix at their own bounds; the page keeps no
		/// other transform to reset.
		/// </summary>
		internal void ResetTransform()
		{
		}

		/// <summary>
		/// Adds a character to the page: its definition the first time the movie meets it, then its placement.
		/// </summary>
		public void AddEntityInNextShowFrame(FCharacter entity)
		{
			ShapeList items = Items;
			ArrayList defs = new ArrayList();
			entity.Define(_mov, defs);
			foreach (Tag tag in defs)
			{
				if (!IsDefined(tag))
				{
					items.Add(tag);
				}
			}
			items.Add(new PlaceObjectTag(entity));
		}

		private bool IsDefined(Tag tag)
		{
			for (int i = 0; i < _mov._myframes.Count; i++)
			{
				if (_mov._myframes[i].GetItems().Contains(tag))
				{
					return true;
				}
			}
			return false;
		}

		/// <summary>
		/// Takes a button placed on an earlier page off its depth, so that it is placed anew
		/// in its up state.
		/// </summary>
		internal void SetEntityInOrigState(FButton button)
		{
			Items.Add(new RemoveObjectTag(button.Depth));
		}

		/// <summary>
		/// Removes a text placed on an earlier page.
		/// </summary>
		public void KillEditText(FEditText text)
		{
			Items.Add(new RemoveObjectTag(text.Depth));
		}

		/// <summary>
		/// Ends the page's frame with a stop, so that the movie waits on the page, unless the
		/// frame already holds its actions.
		/// </summary>
		internal void CheckCodeEnding()
		{
			ShapeList items = Items;
			foreach (Tag tag in items)
			{
				if (tag is ActionTag)
				{
					return;
				}
			}
			items.Add(new ActionTag(new FActionStop()));
		}

		/// <summary>
		/// Creates a text in a device font.
		/// </summary>
		/// <param name="text">The text.</param>
		/// <param name="font">Its font: name, size and style.</param>
		/// <param name="brush">Its colour; a brush other than a SolidBrush gives black.</param>
		/// <param name="bounds">Its bounds in pixels.</param>
		/// <param name="readOnly">Whether the text can be neither edited nor selected.</param>
		/// <param name="format">Its alignment.</param>
		public static FEditText CreateFEditText(string text, Font font, Brush brush, Rectangle bounds, bool readOnly, StringFormat format)
		{
			SolidBrush solid = brush as SolidBrush;
			Color color = solid != null ? solid.Color : Color.Black;
			Rectangle twips = new Rectangle(bounds.X * Constants.TWIPS, bounds.Y * Constants.TWIPS,
				bounds.Width * Constants.TWIPS, bounds.Height * Constants.TWIPS);
			return new FEditText(text, font, color, twips, readOnly, format.Alignment);
		}
	}
}
