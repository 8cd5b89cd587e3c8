namespace C1.C1Flash {
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Drawing.Design;
    using System.Windows.Forms;
    using C1.Win;
    using C1.Util.Localization;
   using C1.C1Flash.Design;
   using C1.C1Flash.Base;

    /// <summary>
    /// The C1FlashCanvas component represent the working area of the flash generating .
    /// </summary>
    [LicenseProvider(typeof(LicenseProvider))]
    [Designer(typeof(C1FlashDesigner))]
    [ToolboxItem(true)]
    [ToolboxBitmap(typeof(C1FlashCanvas))]
    public class C1FlashCanvas : FPage, IC1Info, IWebFlashSink {
        /// <summary>
        /// Defaults match the parameterless constructor's 550 by 400 canvas.
        /// </summary>
        private int _width = 550;
        private int _height = 400;
        /// <summary>
        /// Captured once when the instance is created, so GetCallingAssembly reports the assembly
        /// that constructed the canvas, not whoever calls the method later.
        /// </summary>
        private System.Reflection.Assembly _assembly = System.Reflection.Assembly.GetCallingAssembly();

        /// <summary>
        /// Gets the caller assembly.
        /// </summary>
        /// <returns>The calling assembly.</returns>
        [EditorBrowsable(EditorBrowsableState.Never)]
        virtual public System.Reflection.Assembly GetCallingAssembly() {
            return _assembly;
        }

        /// <summary>
        /// Constructor.
        /// </summary>
        public C1FlashCanvas() : this(550, 400) {
        }

        /// <summary>
        /// Constructor.
        /// </summary>
        /// <param name="width">The width(in ponit) of the specified canvas.</param>
        /// <param name="height">The height(in ponit) of the specified canvas.</param>
        public C1FlashCanvas(int width, int height) {
            // Licence validation runs before the size check, so an unlicensed construction fails
            // regardless of the arguments.
            ProviderInfo.Validate(typeof(C1FlashCanvas), this);
            // The 2880 limit times the factor of 20 below gives 57600, the largest size
            // C1FlashMovie accepts, so a valid canvas never produces an out-of-range movie.
            if (width <= 0 || width > 2880 || height <= 0 || height > 2880) {
                throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 2880 for Width and Height."));
            }

            _width = width;
            _height = height;
            // Movie dimensions are 20 units per canvas point. For example, 550 by 400 becomes
            // 11000 by 8000. The internal constructor is used, so the movie does not perform its
            // own licence check.
            _mov = new C1FlashMovie(width * Constants.TWIPS, height * Constants.TWIPS, true);
            _curFrame = 0;
        }

        /// <summary>
        /// Provide a hash value for the C1FlashCanvas.
        /// </summary>
        /// <returns>Hash value.</returns>
        public override int GetHashCode() {
            // The hash follows the movie content, so it changes as shapes are added. It is not
            // stable while the canvas is being edited.
            return _mov.GetHashCode();
        }

        /// <summary>
        /// Gets a value that represent the width of the canvas.
        /// </summary>
        /// <value>The width of the canvas.</value>
        [C1Category("Size")]
        [C1Description("Gets or sets the width of the canvas.")]
        [DefaultValue(550)]
        public int Width {
            get { return _width; }
            set {
                // Only _width changes here. The movie keeps its old size until RenderToFile or
                // RenderToStream copies the value across.
                if (value <= 0 || value > 2880) {
                    throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 2880 for Width and Height."));
                }
                _width = value;
            }
        }

        /// <summary>
        /// Gets a value that represent the Height of the canvas.
        /// </summary>
        /// <value>The height of the canvas.</value>
        [C1Description("Gets or sets the height of the canvas.")]
        [C1Category("Size")]
        [DefaultValue(400)]
        public int Height {
            get { return _height; }
            set {
                // Same 1 to 2880 rule as Width, and likewise applied to the movie only at render
                // time.
                if (value <= 0 || value > 2880) {
                    throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 2880 for Width and Height."));
                }
                _height = value;
            }
        }



        /// <summary>
        /// Clears all the content of the canvas.
        /// </summary>
        /// <param name="color">The color of the background color of the canvas.</param>
        [C1Description("Clears all the content of the canvas.")]
        public void Clear(Color color) {
            // Content is cleared before the colour is set. If the colour is Color.Transparent, the
            // movie setter throws after the content has already gone.
            Clean();
            _mov.BackgroundColor = color;
        }

        /// <summary>
        /// Renders the flash content to a swf file.
        /// </summary>
        /// <param name="fileName">The file name.</param>
        [C1Description("Renders the flash content to a SWF file.")]
        public void RenderToFile(string fileName) {
            // Canvas size is pushed into the movie on every render, so Width and Height changes
            // made after construction take effect. For example, 2880 becomes 57600.
            _mov.Width = _width * Constants.TWIPS;
            _mov.Height = _height * Constants.TWIPS;
            _mov.RenderToFile(fileName);
        }

        /// <summary>
        /// Renders the flash content to a memory stream.
        /// </summary>
        /// <param name="memStream">The memory stream.</param>
        [C1Description("Renders the flash content to a memory stream.")]
        public void RenderToStream(System.IO.MemoryStream memStream) {
            // Same size synchronisation as RenderToFile. It must happen before the movie renders.
            _mov.Width = _width * Constants.TWIPS;
            _mov.Height = _height * Constants.TWIPS;
            _mov.RenderToStream(memStream);
        }
    }
}
