namespace C1.C1Flash
{
	/// <summary>
	/// How a slide show moves from page to page.
	/// </summary>
	public enum SlideMode
	{
		/// <summary>
		/// The pages follow each other at the slide's interval.
		/// </summary>
		Auto = 0,

		/// <summary>
		/// Each page stops; navigation buttons move between the pages.
		/// </summary>
		Manual = 1
	}

	/// <summary>
	/// Implemented by the components that render a Flash movie.
	/// </summary>
	public interface IWebFlashSink
	{
	}
}
