using System.Drawing;

namespace C1.C1Flash
{
	public partial class Entity
	{
		/// <summary>
		/// Initializes a new, visible instance of the Entity class.
		/// </summary>
		public Entity()
		{
			m_visible = true;
		}

		/// <summary>
		/// Initializes a new, visible instance of the Entity class at the given location and size.
		/// </summary>
		/// <param name="location">The location of the entity.</param>
		/// <param name="size">The size of the entity.</param>
		public Entity(Point location, Size size) : this()
		{
			m_location = location;
			Size = size;
		}
	}
}
