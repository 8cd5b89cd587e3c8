using System.ComponentModel.Design;

namespace C1.C1Flash.Design
{
	/// <summary>
	/// Designer of the movie and the canvas.
	/// </summary>
	internal class C1FlashDesigner : ComponentDesigner
	{
	}

	/// <summary>
	/// Designer of the slide show.
	/// </summary>
	internal class C1FlashSlideDesigner : ComponentDesigner
	{
	}
}
