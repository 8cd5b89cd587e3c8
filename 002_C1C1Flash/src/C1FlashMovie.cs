namespace C1.C1Flash {
    using System;
    using System.Collections;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    using System.Drawing;
    using System.Drawing.Design;
    using C1.Win;
    using C1.C1Flash.Base;
    using C1.C1Flash.Design;
    using C1.Util.Localization;
  
    /// <summary>
    /// The C1FlashMovie component generates the flash file.
    /// </summary>
    [LicenseProvider(typeof(LicenseProvider))]
    [DesignerAttribute(typeof(C1FlashDesigner))]
    [ToolboxItem(true)]
    [ToolboxBitmap(typeof(C1FlashMovie))]
    public class C1FlashMovie : System.ComponentModel.Component, IC1Info,IWebFlashSink{
        /// <summary>
        /// Number of frames that are rendered. It can be smaller than _myframes.Count, because the
        /// collection is padded ahead.
        /// </summary>
        int _frameCount = 0;
        float _frameRate = 12;

         internal FrameCollection _myframes = new FrameCollection();
        // default is 550*400 of pixel
        int _width = 11000;
        int _height = 8000;
        /// <summary>
        /// Empty means no background tag is written at all.
        /// </summary>
        Color _backgroundColor = Color.Empty;

        private System.Reflection.Assembly _assembly = System.Reflection.Assembly.GetCallingAssembly();

        /// <summary>
        /// Gets the caller assembly.
        /// </summary>
        /// <returns>The calling assembly.</returns>
        [EditorBrowsable(EditorBrowsableState.Never)]
        virtual public System.Reflection.Assembly GetCallingAssembly() {
            return _assembly;
        }


        internal Hashtable userData = new Hashtable();
        internal int cleanCount = 0;
        internal C1FlashMovie(bool internalUse) {
            // The static SwfWriter.DefineId is reset by every constructor. It is shared across all
            // instances, so creating a movie resets it for any other movie in the process too.
            SwfWriter.DefineId = 0;
        }
        internal C1FlashMovie( int width, int height,bool internalUse) {
            // The 57600 limit is 2880 times 20, the canvas limit expressed in movie units.
            if (width <= 0 || width > 57600 || height <= 0 || height > 57600) {
                throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 57600 for Width and Height."));
            }
            _width = width;
            _height = height;
            SwfWriter.DefineId = 0;
        }
        /// <summary>
        /// Constructor for the C1FlashMovie component.
        /// </summary>
        [C1Description("Initialize a new instance of C1FlashMovie object.")]
        public C1FlashMovie(){
            // Licence validation happens only in the public constructors. The internal ones used
            // by C1FlashCanvas skip it.
            ProviderInfo.Validate(typeof(C1FlashMovie), this);
            SwfWriter.DefineId = 0;
        }

        /// <summary>
        /// Constructor for the C1FlashMovie component.
        /// </summary>
        /// <param name="width">The width of the movie object in pixel.</param>
        /// <param name="height">The height of the movie object in pixel.</param>
        [C1Description("Initialize a new instance of C1FlashMovie object with the specified width and height.")]
        public C1FlashMovie(int width, int height) : this(){
            if (width <= 0 || width > 57600 || height <= 0 || height > 57600) {
                throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 57600 for Width and Height."));
            }
            _width = width;
            _height = height;
        }

        /// <summary>
        /// Constructor for the C1FlashMovie component.
        /// </summary>
        /// <param name="width">The width of the movie object in pixel.</param>
        /// <param name="height">The height of the movie object in pixel.</param>
        /// <param name="frameRate">The frame rate of the movie object.</param>
        [C1Description("Initialize a new instance of C1FlashMovie object with the specified width, height and frame rate.")]
        public C1FlashMovie(int width, int height, float frameRate) : this(width, height) {
            // Zero is rejected here. The FrameRate setter instead allows values from 0.01, so the
            // two accept slightly different ranges.
            if (frameRate <= 0 || frameRate > 120) {
                throw new ArgumentOutOfRangeException();
            }
            _frameRate = frameRate;
        }


        /// <summary>
        /// Provide a hash value for the C1FlashMovie object.
        /// </summary>
        /// <returns>Hash value.</returns>
        public override int GetHashCode() {
            int hashVal = 0;
            // Only frames below _frameCount contribute, which matches what BuildSwf renders.
            // Padding frames are ignored. The sum wraps silently on overflow because arithmetic is
            // unchecked by default.
            for(int i = 0; i < _frameCount; i++) {
                FFrame f = _myframes[i];
                ShapeList items = f.GetItems();
                foreach(Tag item in items) {
                    hashVal += item.GetHashCode(); ;
                }
            }
            return hashVal;
        }

        /// <summary>
        /// Gets or sets the frame rate for the C1FlashMovie object.
        /// </summary>
        [C1Description("Gets or sets the frame rate of the movie.")]
        [DefaultValue(12f)]
        public float FrameRate{
            get{ return _frameRate ;}
            set{ 
                if(value < 0.01f || value > 120 ) {
                    throw new ArgumentOutOfRangeException();
                }
                _frameRate = value;
            }
        }

        /// <summary>
        /// Gets or sets the width of the movie object.
        /// </summary>
        [C1Description("Gets or sets the width of the movie.")]
        [C1Category("Size")]
        [DefaultValue(11000)]
        public int Width{
            get{ return _width ;}
            set{ 
                if(value <= 0 || value > 57600) {
                    throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 57600 for Width and Height."));
                }
                _width = value;
            }
        }

        /// <summary>
        /// Gets or sets the height of the movie object.
        /// </summary>
        [C1Description("Gets or sets the height of the movie.")]
        [C1Category("Size")]
        [DefaultValue(8000)]
        public int Height{
            get{ return _height;}
            set{
                if(value <= 0 || value > 57600) {
                    throw new ArgumentOutOfRangeException(global::C1.Util.Localization.C1Localizer.GetString("Please use value between 1 and 57600 for Width and Height."));
                }
                _height = value;
            }
        }


        /// <summary>
        /// Gets or sets the background color of the movie object.
        /// </summary>
        [C1Description("Gets or sets the back ground color.")]
        [C1Category("Appearance")]
        [DefaultValue(typeof(Color), "Empty")]
        public Color BackgroundColor{
            get{return _backgroundColor;}
            set{
                // Only the named Color.Transparent is rejected. Other colours with alpha below 255
                // pass through.
                if(value == Color.Transparent) {
                    throw new ArgumentException(global::C1.Util.Localization.C1Localizer.GetString("Transparent back ground color is not supported."));
                }
                _backgroundColor = value;
            }
        }

        /// <summary>
        /// Gets a frame object from the index.
        /// </summary>
        [C1Description("Gets a frame object from the index.")]
        public FFrame Frames (int index) {
            // Any access, even a read, extends the rendered frame count up to this index. Touching
            // frame 9 makes frames 0 to 9 all render, including the empty ones.
            if ( (index + 1) > _frameCount ) {
                _frameCount = index + 1;
            }
            int preCount = _myframes.Count;
            if (index >= preCount) {
                // Grows past the requested index by a margin of 7 spare frames. With 0 existing
                // frames and index 0, 8 frames are added. A negative index skips this block and
                // fails on the indexer below.
                int count = index - preCount + 8;
                for (int i=0; i<count; i++) {
                    _myframes.Add (new FFrame (this));
                }
            }
            return _myframes[index];
        }

        /// <summary>
        /// Gets a frame object from the index.
        /// </summary>
        [C1Description("Gets a frame object from the index.")]
        public FFrame this[int index] {
            get {
                return Frames(index);
            }
        }

        /// <summary>
        /// Clean the movie.
        /// </summary>
        [C1Description("Cleans the movie.")]
        public void Clean() {
            // Replaces the collection instead of clearing it, so FFrame references obtained
            // earlier are detached from the movie.
            _myframes = new FrameCollection();           
            _frameCount = 0;
            // Counts how many times Clean has run.
            cleanCount++;
        }

        private SwfWriter BuildSwf() {
            SwfWriter writer = new SwfWriter();
            ActionTag action;
            // White is treated like Empty and writes no background tag. Color.Equals compares
            // names as well, so a colour built from ARGB white is not equal to Color.White and
            // still gets a tag.
            if( !_backgroundColor.IsEmpty && !_backgroundColor.Equals(Color.White)){
                SetBackgroundTag background = new SetBackgroundTag(new ColorRecord(_backgroundColor,false));
                writer.AddTag(background);
            }
            // Every frame up to _frameCount ends with a ShowFrameTag, even when it has no items,
            // so the frame count in the output follows _frameCount.
            for (int i = 0; i < _frameCount; i++) { // for each frame
                FFrame aFrame = _myframes[i];
                ShapeList items = aFrame.GetItems();

                foreach(Tag item in items) {
                    action = item as ActionTag;
                    if(action != null) {
                        // Action tags are given their frame index just before writing, because a
                        // tag only learns which frame it belongs to at build time.
                        action.SetFrameIndex(aFrame.FrameIndex);
                    }
                    writer.AddTag(item);
                }
                writer.AddTag(new ShowFrameTag());
            }
             return writer;
        }
        /// <summary>
        /// Renders the graphical content to a file.
        /// </summary>
        /// <param name="fileName">The output file name.</param>
        [C1Description("Renders the graphical content to a file.")]
        public void RenderToFile(string fileName) {
            // The SWF is rebuilt on each call, so content changes between renders are always
            // reflected.
            SwfWriter writer = BuildSwf();
            writer.WriteToFile(fileName, _width, _height, _frameRate);
        }

        /// <summary>
        /// Renders the graphical content to a memory stream.
        /// </summary>
        /// <param name="memStream">The memory stream for holding the flash movie.</param>
        [C1Description("Renders the graphical content to a memory stream.")]
        public void RenderToStream(System.IO.MemoryStream memStream) {
            SwfWriter writer = BuildSwf();
            writer.WriteToStream(memStream, _width, _height, _frameRate);
        }
    }
}
